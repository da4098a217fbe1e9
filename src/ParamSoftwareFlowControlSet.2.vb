' Turns text typed into this parameter page's boxes into integer words and stores them with
' Map.setData under the LOCAL index, and lays out and fills the page's rows for four function
' choices. TextBoxInhaltUebernehmen reads the current packed words from m_iSatz, replaces only the
' byte or bit field that belongs to the edited box, and writes the whole word back. For paired
' gain or limit fields it also sets the partner byte, using the m_i… fields and m_Sentence. The
' four *Display routines read decoded values from m_Sentence and place rows at the Y positions in
' m_LineLoc. They rebuild combo box item lists only when the Tag shows another function's list is
' loaded, and they leave alone any box flagged in m_bIsTBModify or any open dropdown.
Partial Public Class ParamSoftwareFlowControlSet
    Inherits C_ParamPage




    ''' <summary>
    ''' Takes the name of the edited text box, validates its text and merges the result into one
    ''' word of the LOCAL map. On text that does not parse or is out of range it returns without
    ''' writing, except where a lone "-" is accepted as zero. Several words pack two fields (high
    ''' byte and low byte), so each case keeps the other field from m_iSatz, the current word image,
    ''' before writing.
    ''' </summary>
    Private Sub TextBoxInhaltUebernehmen(ByRef TextBoxName As String)
        Dim iLowerWord As Integer = 0
        Dim iUpperWord As Integer
        Dim dValue As Double
        Dim iInMotion As Integer

        ' Bit &H80 of m_iFeedback is reduced to 0 or 1 and passed to the Dic ramp and speed
        ' conversions as their iInMotion argument.
        If (m_iFeedback And &H80) <> 0 Then
            iInMotion = 1
        Else
            iInMotion = 0
        End If

        Select Case TextBoxName
            Case "TB_Continue"
                Try
                    ' Math.Abs makes "-12" behave like "12", so only 0..255 passes and fills the
                    ' low byte of word 13.
                    iLowerWord = Math.Abs(CType(TB_Continue.Text, Integer))
                    If iLowerWord < 0 Or iLowerWord > 255 Then
                        Exit Sub
                    End If
                Catch ex As Exception
                    ' "-" alone fails the Integer conversion and is taken as 0, while any other
                    ' text that does not convert leaves the word untouched.
                    If TB_Continue.Text = "-" Then
                        iLowerWord = 0
                    Else
                        Exit Sub
                    End If
                End Try
                ' Keeping &HFF00 preserves the high byte, which includes the group bits written by
                ' TB_Group. For example, with m_iSatz(13) = &H4A05 and text "12", the word written
                ' is &H4A00 Or 12 = &H4A0C.
                iUpperWord = (m_iSatz(13) And &HFF00)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 13, iUpperWord Or iLowerWord)
            Case "TB_Group"
                Try
                    iLowerWord = Math.Abs(CType(TB_Group.Text, Integer))
                    If iLowerWord < 0 Or iLowerWord > 7 Then
                        Exit Sub
                    End If
                    ' Multiplying by 8192 (2^13) moves 0..7 into bits 13-15. For example, 5
                    ' becomes &HA000.
                    iLowerWord = iLowerWord * 8192
                Catch ex As Exception
                    Exit Sub
                End Try
                ' The mask &H1FFF keeps bits 0-12 of word 13, which hold the continue byte and the
                ' rest of the high byte, and replaces only the group bits.
                iUpperWord = (m_iSatz(13) And &H1FFF)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 13, iLowerWord Or iUpperWord)
            Case "TB_LKd"
                Try
                    dValue = Double.Parse(TB_LKd.Text)
                    If dValue < 0 Or dValue > 100 Then
                        Exit Sub
                    End If
                    ' A percentage 0..100 is scaled to 0..128 and shifted into the high byte. For
                    ' example, 50 gives 64 * 256 = &H4000 and 100 gives &H8000. CType rounds the
                    ' scaled value to the nearest integer.
                    iUpperWord = CType(128 * dValue / 100, Integer) * 256
                Catch ex As Exception
                    If TB_LKd.Text = "-" Then
                        iUpperWord = 0
                    Else
                        Exit Sub
                    End If
                End Try
                'LKp
                If iUpperWord <> 0 And m_Sentence.LKp = 0 Then
                    ' This branch and the two below tie both bytes of word 14 together. A new
                    ' nonzero high byte while m_Sentence.LKp is zero brings in m_iLKp as the low
                    ' byte. A zero high byte while LKp is nonzero clears the low byte. Otherwise
                    ' the low byte already in m_iSatz(14) is kept.
                    iLowerWord = m_iLKp
                ElseIf iUpperWord = 0 And m_Sentence.LKp <> 0 Then
                    iLowerWord = 0
                Else
                    ' Reached when both halves are zero or both are nonzero, so the existing low
                    ' byte stays.
                    iLowerWord = (m_iSatz(14) And &HFF)
                End If
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 14, iUpperWord Or iLowerWord)
            Case "TB_LKp"
                Try
                    dValue = Double.Parse(TB_LKp.Text)
                    If dValue < 0 Or dValue > 100 Then
                        Exit Sub
                    End If
                    ' Same 0..128 scaling as TB_LKd but into the low byte. For example, 25 gives
                    ' 32 (&H20).
                    iLowerWord = CType(128 * dValue / 100, Integer)
                Catch ex As Exception
                    If TB_LKp.Text = "-" Then
                        iLowerWord = 0
                    Else
                        Exit Sub
                    End If
                End Try
                'LKd
                If iLowerWord <> 0 And m_Sentence.LKd = 0 Then
                    ' This mirrors the TB_LKd case. A nonzero low byte with LKd currently zero
                    ' brings in m_iLKd shifted to the high byte, and a zero low byte clears a
                    ' nonzero LKd.
                    iUpperWord = m_iLKd * 256
                ElseIf iLowerWord = 0 And m_Sentence.LKd <> 0 Then
                    iUpperWord = 0
                Else
                    iUpperWord = (m_iSatz(14) And &HFF00)
                End If
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 14, iUpperWord Or iLowerWord)
            Case "TB_mmax"
                Try
                    dValue = Double.Parse(TB_mmax.Text)
                    If dValue < 0 Or dValue > 100 Then
                        Exit Sub
                    End If
                    ' The percentage is scaled by Dic.Nennstrom and divided by
                    ' Dic.Effektivstromfaktor for the hardware version, then divided by 100.
                    ' Unlike the gain fields, the result is not shifted and fills the low part of
                    ' word 16.
                    iUpperWord = CType((Dic.Nennstrom(m_iHwVersion) * dValue) / Dic.Effektivstromfaktor(m_iHwVersion) / 100.0, Integer)


                Catch ex As Exception
                    If TB_mmax.Text = "-" Then
                        iUpperWord = 0
                    Else
                        Exit Sub
                    End If
                End Try
                'nKi
                If iUpperWord <> 0 And m_Sentence.nKi = 0 Then
                    ' Word 16 holds this value in the low part and the nKi byte in the high byte.
                    ' A nonzero value with nKi zero brings in m_inKi * 256, and a zero value
                    ' clears a nonzero nKi.
                    iLowerWord = m_inKi * 256
                ElseIf iUpperWord = 0 And m_Sentence.nKi <> 0 Then
                    iLowerWord = 0
                Else
                    iLowerWord = (m_iSatz(16) And &HFF00)
                End If
                ' The high byte chosen above is ORed with the new low value and written to word
                ' 16, the same word that TB_nKi writes.
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 16, iLowerWord Or iUpperWord)
            Case "TB_nKd"
                Try
                    dValue = Double.Parse(TB_nKd.Text)
                    If dValue < 0 Or dValue > 100 Then
                        Exit Sub
                    End If
                    ' The percentage is scaled to 0..128 in the high byte of word 15, and its
                    ' partner is the nKp low byte.
                    iUpperWord = CType(128 * dValue / 100, Integer) * 256
                Catch ex As Exception
                    If TB_nKd.Text = "-" Then
                        iUpperWord = 0
                    Else
                        Exit Sub
                    End If
                End Try
                'nKp
                If iUpperWord <> 0 And m_Sentence.nKp = 0 Then
                    ' A nonzero nKd with nKp currently zero brings in m_inKp as the low byte, and
                    ' a zero nKd clears a nonzero nKp.
                    iLowerWord = m_inKp
                ElseIf iUpperWord = 0 And m_Sentence.nKp <> 0 Then
                    iLowerWord = 0
                Else
                    iLowerWord = (m_iSatz(15) And &HFF)
                End If
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 15, iUpperWord Or iLowerWord)
            Case "TB_nKi"
                Try
                    dValue = Double.Parse(TB_nKi.Text)
                    If dValue < 0 Or dValue > 100 Then
                        Exit Sub
                    End If
                    ' nKi goes into the high byte of word 16, so 100% gives &H8000, and its
                    ' partner is the low part of word 16 that TB_mmax writes.
                    iUpperWord = CType(128 * dValue / 100, Integer) * 256
                Catch ex As Exception
                    If TB_nKi.Text = "-" Then
                        iUpperWord = 0
                    Else
                        Exit Sub
                    End If
                End Try
                'M max
                If iUpperWord <> 0 And m_Sentence.mMax = 0 Then
                    ' A nonzero nKi with mMax currently zero brings in m_imMax as the low part,
                    ' and a zero nKi clears a nonzero mMax.
                    iLowerWord = m_imMax
                ElseIf iUpperWord = 0 And m_Sentence.mMax <> 0 Then
                    iLowerWord = 0
                Else
                    iLowerWord = (m_iSatz(16) And &HFF)
                End If
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 16, iUpperWord Or iLowerWord)
            Case "TB_nKp"
                Try
                    dValue = Double.Parse(TB_nKp.Text)
                    If dValue < 0 Or dValue > 100 Then
                        Exit Sub
                    End If
                    ' nKp fills the low byte of word 15. For example, 75 gives 96 (&H60).
                    iLowerWord = CType(128 * dValue / 100, Integer)
                Catch ex As Exception
                    If TB_nKp.Text = "-" Then
                        iLowerWord = 0
                    Else
                        Exit Sub
                    End If
                End Try
                'nKd
                If iLowerWord <> 0 And m_Sentence.nKd = 0 Then
                    ' A nonzero nKp with nKd currently zero brings in m_inKd * 256, and a zero nKp
                    ' clears a nonzero nKd.
                    iUpperWord = m_inKd * 256
                ElseIf iLowerWord = 0 And m_Sentence.nKd <> 0 Then
                    iUpperWord = 0
                Else
                    iUpperWord = (m_iSatz(15) And &HFF00)
                End If
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 15, iUpperWord Or iLowerWord)
            Case "TB_Position"
                ' When Funktion is not 4, the position is a display value converted through the
                ' gear factor and split across words 2 and 3. When Funktion is 4, the text is read
                ' as a number via Dic.Hex2Int and only word 2 is written. In both paths conversion
                ' errors are swallowed and nothing is written.
                If m_Sentence.Funktion <> 4 Then
                    Try
                        ' The "X" format gives uppercase hex without leading zeros, so it is
                        ' left-padded to 16 digits before fixed positions are cut out.
                        Dim sHextext As String = Dic.PosDispl2Hex(TB_Position.Text(), m_lGearFactor).ToString("X")
                        While sHextext.Length < 16
                            sHextext = ("0" + sHextext)
                        End While
                        ' Digits 8-11 give the upper 16 bits and digits 12-15 the lower 16 bits of
                        ' the low 32 bits. For example, "12345678" padded to "0000000012345678"
                        ' writes &H1234 to word 2 and &H5678 to word 3.
                        iLowerWord = CType("&h" + sHextext.Substring(8, 4), Integer)
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, iLowerWord)
                        iLowerWord = CType("&h" + sHextext.Substring(12, 4), Integer)
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, iLowerWord)
                    Catch ex As Exception

                    End Try
                Else
                    Try
                        iLowerWord = Dic.Hex2Int(16, TB_Position.Text, 2)
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, iLowerWord)
                    Catch ex As Exception

                    End Try

                End If
            Case "TB_Ramp"
                Try

                    ' CType to Double throws on "-", which the display shows for a zero ramp, so
                    ' leaving "-" in the box writes nothing.
                    iLowerWord = Dic.RmpDispl2Hex(CType(TB_Ramp.Text, Double), iInMotion, m_lGearFactor, False)

                Catch ex As Exception
                    Exit Sub
                End Try
                ' Only the low 16 bits of the converted ramp are stored in word 5.
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, iLowerWord And &HFFFF)
            Case "TB_RampN"
                Try

                    ' The negative ramp uses the same conversion as TB_Ramp but is stored in word
                    ' 6.
                    iLowerWord = Dic.RmpDispl2Hex(CType(TB_RampN.Text, Double), iInMotion, m_lGearFactor, False)

                Catch ex As Exception
                    Exit Sub
                End Try
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, iLowerWord And &HFFFF)
            Case "TB_Speed"
                ' For Funktion 7, speed is an integer percentage 0..100 placed in the high byte of
                ' word 4, and the low byte of m_iSatz(4) is kept.
                If m_Sentence.Funktion = 7 Then 'Geschwindigkeitsteller
                    Try
                        iLowerWord = CType(TB_Speed.Text, Integer)
                        If iLowerWord > 100 Or iLowerWord < 0 Then
                            Exit Sub
                        End If
                        ' For example, 75 gives 75 * 128 / 100 = 96, then 96 * 256 = &H6000.
                        iUpperWord = CType(iLowerWord * 128 / 100, Integer) * 256
                    Catch ex As Exception
                        Exit Sub
                    End Try
                    iLowerWord = m_iSatz(4) And &HFF
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, iUpperWord Or iLowerWord)
                ElseIf m_Sentence.Funktion = 8 Then 'Leitpositioniere
                    Try
                        iUpperWord = CType(TB_Speed.Text, Integer)
                        ' For Funktion 8, the typed value is a divisor, and zero is written as 0
                        ' so the division below is never by zero.
                        If iUpperWord = 0 Then
                            iLowerWord = 0
                        ElseIf m_Sentence.Mode And 4 Then
                            ' When Mode bit 4 is set the numerator is 262144 * 4 = 1048576,
                            ' otherwise it is 262144 * 16 = 4194304. For example, an entry of 1024
                            ' gives 1024 or 4096. This word is written without the &HFFFF mask
                            ' used in the other speed branch.
                            iLowerWord = CType(262144 * 4 / iUpperWord, Integer)
                        Else
                            iLowerWord = CType(262144 * 16 / iUpperWord, Integer)
                        End If

                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, iLowerWord)
                    Catch ex As Exception
                    End Try
                Else
                    Try


                        ' Other functions convert the displayed speed through
                        ' Dic.SpeedDisplayInHex, and the result is masked to 16 bits for word 4.
                        iLowerWord = Dic.SpeedDisplayInHex(CType(TB_Speed.Text, Double), iInMotion, m_lGearFactor, False)

                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, iLowerWord And &HFFFF)
                    Catch ex As Exception
                        Exit Sub
                    End Try
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Lays out the page for function index 0. It shows two mode dropdowns on rows 2 and 3 plus
    ''' speed and ramp on rows 4 and 5, and hides position, negative ramp and the GPOA controls.
    ''' </summary>
    Private Sub ReferenceFahrtDisplay()
        Dim Lokation As Point
        Dim iInMotion As Integer

        'Funktion
        If CB_Function.DroppedDown = False Then
            ' The selection is not set while the list is dropped down, so a refresh does not
            ' override a choice the user is making.
            CB_Function.SelectedIndex = 0
        End If

        'Dropboxs Param 2
        Lokation = New Point(CB_Mode.Location.X, m_LineLoc(2))
        ' Each row's controls keep their X position and take the Y from m_LineLoc, so the same
        ' controls move to different rows per function.
        CB_Mode.Location = Lokation
        Lokation = New Point(LB_Param2a.Location.X, m_LineLoc(2))
        LB_Param2a.Location = Lokation
        If CB_Mode.DroppedDown = False Then
            ' Tag records which function's items are loaded (0 here), so the list is rebuilt only
            ' on a change of function and not on every refresh.
            If CType(CB_Mode.Tag, Integer) <> 0 Then
                CB_Mode.Tag = 0
                CB_Mode.Items.Clear()
                CB_Mode.Items.Add(MyTextResource.GetString("F0M0"))
                CB_Mode.Items.Add(MyTextResource.GetString("F0M1"))
                CB_Mode.Items.Add(MyTextResource.GetString("F0M2"))
                LB_Param2a.Visible = True
                CB_Mode.Visible = True
            End If
            ' Mode bit &H40 takes priority over &H20. If neither is set, item 0 is selected.
            If m_Sentence.Mode And &H40 Then
                CB_Mode.SelectedIndex = 1
            ElseIf m_Sentence.Mode And &H20 Then
                CB_Mode.SelectedIndex = 2
            Else
                CB_Mode.SelectedIndex = 0
            End If
        End If


        'Increment
        Lokation = New Point(CB_ModeB.Location.X, m_LineLoc(3))
        CB_ModeB.Location = Lokation
        Lokation = New Point(LB_Param2b.Location.X, m_LineLoc(3))
        LB_Param2b.Location = Lokation
        If CB_ModeB.DroppedDown = False Then
            If CType(CB_ModeB.Tag, Integer) <> 0 Then
                CB_ModeB.Tag = 0
                CB_ModeB.Items.Clear()
                CB_ModeB.Items.Add(MyTextResource.GetString("F0Mx0"))
                CB_ModeB.Items.Add(MyTextResource.GetString("F0Mx1"))
                CB_ModeB.Items.Add(MyTextResource.GetString("F0Mx2"))
                LB_Param2b.Text = MyTextResource.GetString("F0MxText")
                LB_Param2b.Visible = True
                CB_ModeB.Visible = True
            End If
            ' A clear bit &H8 selects item 0 regardless of &H10. With &H8 set, &H10 chooses item 2
            ' over item 1.
            If (m_Sentence.Mode And &H8) = 0 Then
                CB_ModeB.SelectedIndex = 0
            ElseIf m_Sentence.Mode And &H10 Then
                CB_ModeB.SelectedIndex = 2
            Else
                CB_ModeB.SelectedIndex = 1
            End If
        End If


        'Position
        LB_Param3a.Visible = False
        ' Position is not used for this function, so its label, unit and box are hidden.
        LB_Param3b.Visible = False
        TB_Position.Visible = False

        'Unit5 ist äquivalent
        If (m_iFeedback And &H80) <> 0 Then
            iInMotion = 1
        Else
            iInMotion = 0
        End If

        'Param4
        Lokation = New Point(LB_Param4a.Location.X, m_LineLoc(4))
        LB_Param4a.Location = Lokation
        Lokation = New Point(LB_Param4b.Location.X, m_LineLoc(4))
        LB_Param4b.Location = Lokation
        Lokation = New Point(TB_Speed.Location.X, m_LineLoc(4))
        TB_Speed.Location = Lokation

        LB_Param4a.Text = MyTextResource.GetString("TextLBParam4a1")
        LB_Param4a.Visible = True
        LB_Param4b.Text = (m_sDistUnit & "/s")
        LB_Param4b.Visible = True
        TB_Speed.Visible = True
        ' m_bIsTBModify, indexed by the box's Tag, marks boxes the user is editing. Those are not
        ' overwritten with the value from m_Sentence.
        If m_bIsTBModify(CType(TB_Speed.Tag, Integer)) = False Then
            TB_Speed.Text = (Dic.SpeedDisplay(m_Sentence.Speed, iInMotion, m_lGearFactor, False).ToString("0.000000"))
        End If

        'Param5 
        Lokation = New Point(LB_Param5a.Location.X, m_LineLoc(5))
        LB_Param5a.Location = Lokation
        Lokation = New Point(LB_Param5b.Location.X, m_LineLoc(5))
        LB_Param5b.Location = Lokation
        Lokation = New Point(TB_Ramp.Location.X, m_LineLoc(5))
        TB_Ramp.Location = Lokation
        LB_Param5a.Text = "Ramp"
        LB_Param5a.Visible = True
        LB_Param5b.Text = (m_sDistUnit & "/s^2")
        LB_Param5b.Visible = True
        TB_Ramp.Visible = True
        If m_bIsTBModify(CType(TB_Ramp.Tag, Integer)) = False Then
            ' A zero ramp is shown as "-" rather than converted through Dic.RmpDisplay.
            If m_Sentence.RampeP = 0 Then
                TB_Ramp.Text = "-"
            Else
                TB_Ramp.Text = Dic.RmpDisplay(m_Sentence.RampeP, iInMotion, m_lGearFactor, False).ToString("0.000000")
            End If
        End If

        'Param6
        LB_Param6a.Visible = False
        LB_Param6b.Visible = False
        TB_RampN.Visible = False

        ' GPOA controls are hidden for this function, unlike positioning and fault clearing, which
        ' also decode m_Sentence.GPOA.
        VisibleGPOA(False)


    End Sub


    ''' <summary>
    ''' Lays out the page for function index 1, with two mode dropdowns, position on row 4, speed on
    ''' row 5, ramp on row 6 and the GPOA controls shown and filled.
    ''' </summary>
    Private Sub PositionierungDisplay()
        Dim Lokation As Point
        Dim iInMotion As Integer

        'Funktion
        If CB_Function.DroppedDown = False Then
            CB_Function.SelectedIndex = 1
        End If

        'Dropboxs Param 2
        Lokation = New Point(LB_Param2a.Location.X, m_LineLoc(2))
        LB_Param2a.Location = Lokation
        Lokation = New Point(CB_Mode.Location.X, m_LineLoc(2))
        CB_Mode.Location = Lokation
        If CB_Mode.DroppedDown = False Then
            ' Tag value 1 marks the positioning item lists, so switching from another function
            ' reloads both dropdowns.
            If CType(CB_Mode.Tag, Integer) <> 1 Then
                CB_Mode.Tag = 1
                CB_Mode.Items.Clear()
                CB_Mode.Items.Add(MyTextResource.GetString("F1M0"))
                CB_Mode.Items.Add(MyTextResource.GetString("F1M1"))
                LB_Param2a.Visible = True
                CB_Mode.Visible = True
            End If
            ' The mapping is inverted here: a set bit &H1 selects item 0 and a clear bit selects
            ' item 1.
            If m_Sentence.Mode And &H1 Then
                CB_Mode.SelectedIndex = 0
            Else
                CB_Mode.SelectedIndex = 1
            End If
        End If

        'Param3
        Lokation = New Point(LB_Param2b.Location.X, m_LineLoc(3))
        LB_Param2b.Location = Lokation
        Lokation = New Point(CB_ModeB.Location.X, m_LineLoc(3))
        CB_ModeB.Location = Lokation
        If CB_ModeB.DroppedDown = False Then
            If CType(CB_ModeB.Tag, Integer) <> 1 Then
                CB_ModeB.Tag = 1
                CB_ModeB.Items.Clear()
                CB_ModeB.Items.Add(MyTextResource.GetString("F1Mx0"))
                CB_ModeB.Items.Add(MyTextResource.GetString("F1Mx1"))
                LB_Param2b.Text = MyTextResource.GetString("F1MxText")
                LB_Param2b.Visible = True
                CB_ModeB.Visible = True
            End If
            If m_Sentence.Mode And &H2 Then
                CB_ModeB.SelectedIndex = 1
            Else
                CB_ModeB.SelectedIndex = 0
            End If
        End If

        'Position
        Lokation = New Point(LB_Param3a.Location.X, m_LineLoc(4))
        ' Position gets its own row here, which pushes speed and ramp down one row compared with
        ' the reference layout.
        LB_Param3a.Location = Lokation
        Lokation = New Point(LB_Param3b.Location.X, m_LineLoc(4))
        LB_Param3b.Location = Lokation
        Lokation = New Point(TB_Position.Location.X, m_LineLoc(4))
        TB_Position.Location = Lokation

        LB_Param3a.Text = MyTextResource.GetString("TextLBParam3a1")
        LB_Param3a.Visible = True
        LB_Param3b.Text = m_sDistUnit
        LB_Param3b.Visible = True
        TB_Position.Visible = True
        If m_bIsTBModify(CType(TB_Position.Tag, Integer)) = False Then
            TB_Position.Text = Dic.PosDisplay(m_Sentence.Position, m_lGearFactor, False, False)
        End If


        'Unit5 ist äquivalent
        If (m_iFeedback And &H80) <> 0 Then
            iInMotion = 1
        Else
            iInMotion = 0
        End If

        'Param4
        Lokation = New Point(LB_Param4a.Location.X, m_LineLoc(5))
        LB_Param4a.Location = Lokation
        Lokation = New Point(LB_Param4b.Location.X, m_LineLoc(5))
        LB_Param4b.Location = Lokation
        Lokation = New Point(TB_Speed.Location.X, m_LineLoc(5))
        TB_Speed.Location = Lokation

        LB_Param4a.Text = MyTextResource.GetString("TextLBParam4a1")
        LB_Param4a.Visible = True
        LB_Param4b.Text = (m_sDistUnit & "/s")
        LB_Param4b.Visible = True
        TB_Speed.Visible = True
        If m_bIsTBModify(CType(TB_Speed.Tag, Integer)) = False Then
            TB_Speed.Text = (Dic.SpeedDisplay(m_Sentence.Speed, iInMotion, m_lGearFactor, False).ToString("0.000000"))
        End If

        'Param5 
        Lokation = New Point(LB_Param5a.Location.X, m_LineLoc(6))
        LB_Param5a.Location = Lokation
        Lokation = New Point(LB_Param5b.Location.X, m_LineLoc(6))
        LB_Param5b.Location = Lokation
        Lokation = New Point(TB_Ramp.Location.X, m_LineLoc(6))
        TB_Ramp.Location = Lokation
        LB_Param5a.Text = "Ramp"
        LB_Param5a.Visible = True
        LB_Param5b.Text = (m_sDistUnit & "/s^2")
        LB_Param5b.Visible = True
        TB_Ramp.Visible = True
        If m_bIsTBModify(CType(TB_Ramp.Tag, Integer)) = False Then
            If m_Sentence.RampeP = 0 Then
                TB_Ramp.Text = "-"
            Else
                TB_Ramp.Text = Dic.RmpDisplay(m_Sentence.RampeP, iInMotion, m_lGearFactor, False).ToString("0.000000")
            End If
        End If


        'Param6
        LB_Param6a.Visible = False
        LB_Param6b.Visible = False
        TB_RampN.Visible = False

        VisibleGPOA(True)

        DecodeGPOA(m_Sentence.GPOA)

    End Sub


    ''' <summary>
    ''' Lays out the page for function index 2, with one mode dropdown, speed on row 3, and separate
    ''' positive and negative ramps on rows 4 and 5.
    ''' </summary>
    Private Sub TippenDisplay()


        Dim Lokation As Point
        Dim iInMotion As Integer

        'Funktion
        If CB_Function.DroppedDown = False Then
            CB_Function.SelectedIndex = 2
        End If

        'Dropboxs Param 2
        Lokation = New Point(LB_Param2a.Location.X, m_LineLoc(2))
        LB_Param2a.Location = Lokation
        Lokation = New Point(CB_Mode.Location.X, m_LineLoc(2))
        CB_Mode.Location = Lokation
        If CB_Mode.DroppedDown = False Then
            ' Mode bit &H80 alone chooses between the two items loaded for this function.
            If CType(CB_Mode.Tag, Integer) <> 2 Then
                CB_Mode.Tag = 2
                CB_Mode.Items.Clear()
                CB_Mode.Items.Add(MyTextResource.GetString("F2M0"))
                CB_Mode.Items.Add(MyTextResource.GetString("F2M1"))
                LB_Param2a.Visible = True
                CB_Mode.Visible = True
            End If
            If m_Sentence.Mode And &H80 Then
                CB_Mode.SelectedIndex = 1
            Else
                CB_Mode.SelectedIndex = 0
            End If
        End If


        'Param3
        LB_Param2b.Visible = False
        CB_ModeB.Visible = False
        ' The second dropdown is hidden but tagged 2, so any later function that shows it reloads
        ' its items.
        CB_ModeB.Tag = 2

        'Position
        LB_Param3a.Visible = False
        LB_Param3b.Visible = False
        TB_Position.Visible = False

        'Unit5 ist äquivalent
        If (m_iFeedback And &H80) <> 0 Then
            iInMotion = 1
        Else
            iInMotion = 0
        End If

        'Param4
        Lokation = New Point(LB_Param4a.Location.X, m_LineLoc(3))
        ' With the second dropdown and position hidden, speed moves up to row 3.
        LB_Param4a.Location = Lokation
        Lokation = New Point(LB_Param4b.Location.X, m_LineLoc(3))
        LB_Param4b.Location = Lokation
        Lokation = New Point(TB_Speed.Location.X, m_LineLoc(3))
        TB_Speed.Location = Lokation

        LB_Param4a.Text = MyTextResource.GetString("TextLBParam4a1")
        LB_Param4a.Visible = True
        LB_Param4b.Text = (m_sDistUnit & "/s")
        LB_Param4b.Visible = True
        TB_Speed.Visible = True
        If m_bIsTBModify(CType(TB_Speed.Tag, Integer)) = False Then
            TB_Speed.Text = (Dic.SpeedDisplay(m_Sentence.Speed, iInMotion, m_lGearFactor, False).ToString("0.000000"))
        End If

        'Param5 
        Lokation = New Point(LB_Param5a.Location.X, m_LineLoc(4))
        LB_Param5a.Location = Lokation
        Lokation = New Point(LB_Param5b.Location.X, m_LineLoc(4))
        LB_Param5b.Location = Lokation
        Lokation = New Point(TB_Ramp.Location.X, m_LineLoc(4))
        TB_Ramp.Location = Lokation

        LB_Param5a.Text = ("Ramp+")
        LB_Param5a.Visible = True
        LB_Param5b.Text = (m_sDistUnit & "/s^2")
        LB_Param5b.Visible = True
        TB_Ramp.Visible = True
        If m_bIsTBModify(CType(TB_Ramp.Tag, Integer)) = False Then
            If m_Sentence.RampeP = 0 Then
                TB_Ramp.Text = "-"
            Else
                TB_Ramp.Text = Dic.RmpDisplay(m_Sentence.RampeP, iInMotion, m_lGearFactor, False).ToString("0.000000")
            End If
        End If


        'Param6
        Lokation = New Point(LB_Param6a.Location.X, m_LineLoc(5))
        LB_Param6a.Location = Lokation
        Lokation = New Point(LB_Param6b.Location.X, m_LineLoc(5))
        LB_Param6b.Location = Lokation
        Lokation = New Point(TB_RampN.Location.X, m_LineLoc(5))
        TB_RampN.Location = Lokation

        LB_Param6a.Text = "Ramp-"
        LB_Param6a.Visible = True
        LB_Param6b.Text = (m_sDistUnit & "/s^2")
        LB_Param6b.Visible = True
        TB_RampN.Visible = True
        If m_bIsTBModify(CType(TB_RampN.Tag, Integer)) = False Then
            ' The negative ramp follows the same rule as the positive one: zero shows "-", and any
            ' other value is converted with the current iInMotion and gear factor.
            If m_Sentence.RampeN = 0 Then
                TB_RampN.Text = "-"
            Else
                TB_RampN.Text = Dic.RmpDisplay(m_Sentence.RampeN, iInMotion, m_lGearFactor, False).ToString("0.000000")
            End If
        End If

        VisibleGPOA(False)

    End Sub


    ''' <summary>
    ''' Lays out the page for function index 3. Every parameter row is hidden and only the GPOA
    ''' controls are shown and decoded.
    ''' </summary>
    Private Sub FehlerLoeschenDisplay()
        'Funktion
        If CB_Function.DroppedDown = False Then
            CB_Function.SelectedIndex = 3
        End If

        'Param2
        LB_Param2a.Visible = False
        CB_Mode.Visible = False

        'Param3
        LB_Param2b.Visible = False
        CB_ModeB.Visible = False
        ' Both tags are set to 3, which no other routine uses, so the next function shown reloads
        ' its dropdown items.
        CB_Mode.Tag = 3
        CB_ModeB.Tag = 3

        'Position
        LB_Param3a.Visible = False
        LB_Param3b.Visible = False
        TB_Position.Visible = False

        'Param4
        LB_Param4a.Visible = False
        LB_Param4b.Visible = False
        TB_Speed.Visible = False

        'Param5
        LB_Param5a.Visible = False
        LB_Param5b.Visible = False
        TB_Ramp.Visible = False

        'Param6
        LB_Param6a.Visible = False
        LB_Param6b.Visible = False
        TB_RampN.Visible = False

        VisibleGPOA(True)

        ' The GPOA controls are refilled from m_Sentence.GPOA on every call.
        DecodeGPOA(m_Sentence.GPOA)


    End Sub

End Class
