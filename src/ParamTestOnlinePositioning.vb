''' <summary>
''' Drives an online positioning test page by mapping sixteen local entries to device addresses and
''' showing them back. ParamActive registers the entries: release words, window, feedback, gear
''' factor, software version parts, control word, speed, position words and status. ParamUpdate
''' reads them into the fields and refreshes the text boxes, lamps and activation checkbox. The
''' checkbox, the text boxes and the rotate buttons write back through Map.setData. m_bTbModify,
''' indexed by each text box's Tag, is set while a box is being edited so ParamUpdate does not
''' overwrite it. IncOrDec is shared by the rotate buttons and reversing mode, and moves the target
''' position by the increment distance kept in m_sIncPos.
''' </summary>
Public Class ParamTestOnlinePositioning
    Inherits C_ParamPage

#Region "Declarations"
    ''' <summary>
    ''' Six release entries, map indices 1–6. ParamUpdate compares them with fixed values to choose
    ''' the checkbox state, and CB_Activate_Click writes those same values.
    ''' </summary>
    Private m_iFrgnSoll As Integer
    Private m_iFrgsollwert As Integer
    Private m_iFrg512us As Integer
    Private m_iFrgAnout2 As Integer
    Private m_iFrgFILage As Integer
    Private m_iFrgFIUmdr As Integer

    ''' <summary>
    ''' Window in raw device units, map index 7; TB_All_KeyDown clamps it to 0..65535 before writing
    ''' it.
    ''' </summary>
    Private m_iWindow As Integer
    ''' <summary>
    ''' Feedback byte, map index 8; its bit &amp;H80 selects speed display index 1, otherwise index
    ''' 0.
    ''' </summary>
    Private m_iFeedback As Integer


    ''' <summary>
    ''' Gear factor from map index 9, masked to its low 32 bits so it is never negative. It feeds
    ''' every position and speed conversion and picks the distance unit.
    ''' </summary>
    Private m_lGearFact As Long

    Private m_iH81st, m_iH83rd4th As Integer '(H8 software version)
    Private m_iNovotron As Integer  '(Steuerwort)
    ''' <summary>
    ''' Read from map indices 13–16; the status bits drive the lamps, reversing mode and the
    ''' checkbox test.
    ''' </summary>
    Private m_ipsV0, m_ipsaPosL, m_ipsaPosH, m_ipsoStatus As Integer '(Output values)

    ''' <summary>
    ''' Indexed by text box Tag: 0 increment distance, 1 position, 2 window, 3 speed.
    ''' </summary>
    Private m_bTbModify(3) As Boolean '(1: Enter a textbox)
    Private m_iSpdIndex As Integer '(feedback)
    ''' <summary>
    ''' Flips between 0 and 1 so reversing mode alternates direction on each trigger.
    ''' </summary>
    Private m_iRevCounter As Integer '(for reversing increment)
    ''' <summary>
    ''' Increment distance as display text; it is set only by Enter in the increment box or by
    ''' IncOrDec, and is never written to the map directly.
    ''' </summary>
    Private m_sIncPos As String = 0.ToString '(string of increment distance)

#End Region

#Region "Initialisations"
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        InitializeComponent()
        ImageIndex = 14
    End Sub
#End Region

#Region "Activation"
    ''' <summary>
    ''' Registers sixteen local entries, each an address with a byte, word or long size, and only
    ''' then calls the base activation. The indices set here are the ones ParamUpdate, the event
    ''' handlers and IncOrDec rely on, so they must stay in step.
    ''' </summary>
    Public Overrides Sub ParamActive()
        ' Controller options
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 16)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 65208, C_NBMap.E_ObjSize.ND_WORD) 'inverter controller release 
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65214, C_NBMap.E_ObjSize.ND_WORD) 'analogue setpoint release 
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 65198, C_NBMap.E_ObjSize.ND_WORD) 'digital position setpoint synchronisation 
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 65298, C_NBMap.E_ObjSize.ND_WORD) 'AN2 30V release
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, 65200, C_NBMap.E_ObjSize.ND_WORD) 'inverter activation (rotation right)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, 65228, C_NBMap.E_ObjSize.ND_WORD) 'inverter activation (rotation left)

        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, 65240, C_NBMap.E_ObjSize.ND_WORD) 'Window
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 8, 65285, C_NBMap.E_ObjSize.ND_BYTE) 'feedback

        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 9, 49230, C_NBMap.E_ObjSize.ND_LONG) 'Gear factor
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 10, 272, C_NBMap.E_ObjSize.ND_BYTE) 'First part of the H8 software version
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 11, 274, C_NBMap.E_ObjSize.ND_WORD) 'Second part of the H8 software version
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 12, 49391, C_NBMap.E_ObjSize.ND_BYTE) 'control word bits

        ' Results
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 13, 65254, C_NBMap.E_ObjSize.ND_WORD)  ' Speed
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 14, 65104, C_NBMap.E_ObjSize.ND_WORD)  ' position low word
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 15, 65102, C_NBMap.E_ObjSize.ND_WORD)  ' position high word
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 16, 65398, C_NBMap.E_ObjSize.ND_BYTE) 'state machine state

        ' Clearing every edit flag lets all boxes show live values once the page is active again.
        MyBase.ParamActive()
        Dim m As Integer
        For m = 0 To 3
            m_bTbModify(m) = False
        Next
    End Sub
#End Region

#Region "Read values"
    ''' <summary>
    ''' With valid map data it stores all sixteen entries and refreshes the controls. Otherwise the
    ''' three numeric boxes show "--" unless being edited. It returns True in both cases.
    ''' </summary>
    Public Overrides Function ParamUpdate() As Boolean
        Dim x As Double
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then

            m_iFrgnSoll = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iFrgsollwert = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iFrg512us = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            m_iFrgAnout2 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            m_iFrgFILage = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)
            m_iFrgFIUmdr = Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)

            m_iWindow = Map.getData(C_NBMap.E_MainIndex.LOCAL, 7)
            m_iFeedback = Map.getData(C_NBMap.E_MainIndex.LOCAL, 8)

            ' Example: a raw -1 widens to a Long of all ones, and the mask turns it into
            ' 4294967295, which GetDistUnit reports as "Inc".
            m_lGearFact = Map.getData(C_NBMap.E_MainIndex.LOCAL, 9) And &HFFFFFFFFL

            m_iH81st = Map.getData(C_NBMap.E_MainIndex.LOCAL, 10)
            m_iH83rd4th = Map.getData(C_NBMap.E_MainIndex.LOCAL, 11)
            m_iNovotron = Map.getData(C_NBMap.E_MainIndex.LOCAL, 12)


            m_ipsV0 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 13)
            m_ipsaPosL = Map.getData(C_NBMap.E_MainIndex.LOCAL, 14)
            m_ipsaPosH = Map.getData(C_NBMap.E_MainIndex.LOCAL, 15)
            m_ipsoStatus = Map.getData(C_NBMap.E_MainIndex.LOCAL, 16)


            ' The page is usable only when the decoded version is at least 771 and control word
            ' bit &H40 is set. Otherwise it is disabled and none of the controls below are
            ' refreshed.
            If GetH8SoftVer() < 771 Or ((m_iNovotron And &H40) = 0) Then
                'Disable movement
                Me.Enabled = False

            Else
                'Enable movement
                Me.Enabled = True

                ' Checked only when all six release entries hold exactly the values
                ' CB_Activate_Click writes for Checked and status bit &H40 is clear.
                If (m_iFrgnSoll = 65094) And (m_iFrgsollwert = 65100) And (m_iFrg512us = 496) And (m_iFrgAnout2 = 65254) And _
                    (m_iFrgFILage = 65104) And (m_iFrgFIUmdr = 65102) And ((m_ipsoStatus And &H40) = 0) Then

                    CB_Activate.CheckState = CheckState.Checked

                ElseIf (m_iFrgsollwert <> 65100) And (m_iFrg512us <> 496) Then
                    ' Both entries 2 and 3 differ from the activated values, as after the
                    ' unchecked write in CB_Activate_Click. Any mixed state shows Indeterminate.
                    CB_Activate.CheckState = CheckState.Unchecked
                Else
                    CB_Activate.CheckState = CheckState.Indeterminate
                End If

                ' Index for speed display
                If ((m_iFeedback And &H80)) Then
                    m_iSpdIndex = 1
                Else
                    m_iSpdIndex = 0
                End If

                'Display speed
                x = Dic.SpeedDisplay(m_ipsV0, m_iSpdIndex, m_lGearFact, True)
                ' The speed index and gear factor used here are the same ones TB_All_KeyDown uses
                ' to convert typed speed back.
                If (m_bTbModify(3) = False) Then
                    TB_Speed.Text = x.ToString("0.000")
                End If

                ' distance unit
                LB_DistUnit1.Text = GetDistUnit()
                LB_DistUnit2.Text = GetDistUnit()
                LB_DistUnit3.Text = GetDistUnit()

                ' Actual position
                If (m_bTbModify(1) = False) Then
                    ' Rebuilds the 32-bit position from its words: high word 1 and low word &H2345
                    ' give &H12345.
                    TB_Pos.Text = Dic.PosDisplay(m_ipsaPosH * &H10000L Or m_ipsaPosL, m_lGearFact, False, False)
                End If

                ' Window
                If (m_bTbModify(2) = False) Then
                    ' The window goes through the same position conversion, so it is shown in the
                    ' same unit as the position.
                    TB_Window.Text = Dic.PosDisplay(m_iWindow, m_lGearFact, False, False)
                End If


                ' Lampen
                If (m_ipsoStatus And &H1) Then 'InPos
                    ' ImageIndex is 1 while the status bit is set and 0 while clear. The three
                    ' lamps below follow the same pattern for bits &H4, &H8 and &H2.
                    LB_LampeInPos.ImageIndex = 1
                Else
                    LB_LampeInPos.ImageIndex = 0
                End If

                If (m_ipsoStatus And &H4) Then 'BeSpurH
                    LB_LampeSpdUp.ImageIndex = 1
                Else
                    LB_LampeSpdUp.ImageIndex = 0
                End If

                If (m_ipsoStatus And &H8) Then 'BeKreiH
                    LB_LampeConst.ImageIndex = 1
                Else
                    LB_LampeConst.ImageIndex = 0
                End If

                If (m_ipsoStatus And &H2) Then 'BeBreH
                    LB_LampeBrake.ImageIndex = 1
                Else
                    LB_LampeBrake.ImageIndex = 0
                End If

                ' Shows the stored increment text, which Enter in this box and every IncOrDec call
                ' normalise.
                If (m_bTbModify(0) = False) Then
                    TB_IncPos.Text = m_sIncPos
                End If
                ' On every read where status bits &H1 and &H20 are both set, a new move is issued.
                ' The first uses IncOrDec(False), the next IncOrDec(True), alternating through
                ' m_iRevCounter.
                If (CB_Reversing.Checked = True) Then
                    If ((m_ipsoStatus And &H1) <> 0) And ((m_ipsoStatus And &H20) <> 0) Then
                        If (m_iRevCounter = 0) Then
                            m_iRevCounter = 1
                            'increment right
                            IncOrDec(False)
                        Else
                            m_iRevCounter = 0
                            'increment left
                            IncOrDec(True)
                        End If
                    End If
                End If
            End If
        Else
            ' Actual position
            If (m_bTbModify(1) = False) Then
                TB_Pos.Text = "--"
            End If

            ' Window
            If (m_bTbModify(2) = False) Then
                TB_Window.Text = "--"
            End If

            If (m_bTbModify(3) = False) Then
                TB_Speed.Text = "--"
            End If

        End If
        Return (True)
    End Function

#End Region

#Region "Local functions"

    ''' <summary>
    ''' Packs the two version parts for Dic.GetH8SwVersion: first part 3 and second word &amp;H0102
    ''' give &amp;H03000102.
    ''' </summary>
    Private Function GetH8SoftVer() As Integer
        Return Dic.GetH8SwVersion((m_iH81st * &H1000000) Or m_iH83rd4th)
    End Function

    ''' <summary>
    ''' Gear factor 0 gives "°" and 4294967295 (UInt32.MaxValue) gives "Inc"; every other value
    ''' gives "mm".
    ''' </summary>
    Private Function GetDistUnit() As String
        Select Case m_lGearFact
            Case 0 : Return "°"
            Case System.UInt32.MaxValue : Return "Inc"
            Case Else
                If (m_lGearFact < 0) Or (m_lGearFact > 4294967296L) Then
                    Return "mm"
                Else
                    Return "mm"
                End If
        End Select
    End Function

#End Region

#Region "Events"
    ''' <summary>
    ''' Acts only while the page is active. Checking writes the six release values ParamUpdate tests
    ''' for and clears entry 16. Unchecking rewrites only entries 2 and 3, which is enough for
    ''' ParamUpdate to show Unchecked.
    ''' </summary>
    Private Sub CB_Activate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Activate.Click
        If PageActiveFlag = True Then
            If CB_Activate.Checked = True Then
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, 65094)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, 65100)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, 496)

                Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, 65254)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, 65104)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, 65102)

                ' Clears the status byte, whose bit &H40 must be clear for ParamUpdate to show
                ' Checked.
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 16, 0)

            Else
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, 65120)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, 490)

            End If
        End If
    End Sub
    ''' <summary>
    ''' Dropping all edit flags when leaving the page keeps no box frozen on edited text.
    ''' </summary>
    Private Sub ParamPositioniersteuerung_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        Dim i As Integer
        If PageActiveFlag = True Then
            For i = 0 To 3
                m_bTbModify(i) = False
            Next
        End If
    End Sub
    ''' <summary>
    ''' The box's Tag must hold 0..3 to index m_bTbModify.
    ''' </summary>
    Private Sub TB_All_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Speed.Enter, TB_Pos.Enter, TB_Window.Enter, TB_IncPos.Enter
        If PageActiveFlag = True Then

            Dim iTbNr As Integer = CType(sender, TextBox).Tag
            m_bTbModify(iTbNr) = True
        End If
    End Sub
    ''' <summary>
    ''' Once focus moves away, live values show in the box again.
    ''' </summary>
    Private Sub TB_All_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Speed.Leave, TB_Pos.Leave, TB_Window.Leave, TB_IncPos.Leave
        If PageActiveFlag = True Then

            Dim iTbNr As Integer = CType(sender, TextBox).Tag
            m_bTbModify(iTbNr) = False
        End If
    End Sub
    ''' <summary>
    ''' Enter parses the text and writes it; Escape discards it. Both then clear the edit flag and
    ''' move focus to GB_Setting, while any other key keeps the flag set. If parsing throws, the sub
    ''' exits early with the flag still set, so the typed text stays.
    ''' </summary>
    Private Sub TB_All_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_Speed.KeyDown, TB_Pos.KeyDown, TB_Window.KeyDown, TB_IncPos.KeyDown
        If PageActiveFlag = True Then
            Dim iTbNr As Integer = CType(sender, TextBox).Tag
            If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Escape) Then
                If (e.KeyCode = Keys.Enter) Then
                    Dim iSpeedHex As Integer
                    Dim lPosition As Long
                    Try
                        If (iTbNr = 0) Then
                            '"Increment distance" - Textbox:
                            lPosition = Dic.PosDispl2Hex(CType(sender, TextBox).Text, m_lGearFact)
                            m_sIncPos = Dic.PosDisplay(lPosition, m_lGearFact, False, False)

                        ElseIf (iTbNr = 1) Then
                            'Position
                            Dim sPosition As String
                            Dim iPositionHigh, iPositionLow As Integer
                            Try
                                ' Left-padding to 16 hex digits makes the substrings below always
                                ' pick the low 32 bits.
                                sPosition = Dic.PosDispl2Hex(CType(sender, TextBox).Text, m_lGearFact).ToString("X")
                                While (sPosition.Length < 16)
                                    sPosition = "0" + sPosition
                                End While
                                ' Example: &H12345 pads to 0000000000012345. Digits 8–11 give 1
                                ' into iPositionLow and digits 12–15 give &H2345 into
                                ' iPositionHigh. So entry 14 gets the lowest 16 bits and entry 15
                                ' bits 16–31, the word order ParamUpdate reads.
                                iPositionLow = CType("&h" & sPosition.Substring(8, 4), Integer)
                                iPositionHigh = CType("&h" & sPosition.Substring(12, 4), Integer)
                                Map.setData(C_NBMap.E_MainIndex.LOCAL, 14, iPositionHigh)
                                Map.setData(C_NBMap.E_MainIndex.LOCAL, 15, iPositionLow)
                            Catch eParse As Exception
                                Exit Sub
                            End Try
                        ElseIf (iTbNr = 2) Then
                            '"Window" - Textbox:
                            lPosition = Dic.PosDispl2Hex(CType(sender, TextBox).Text, m_lGearFact)
                            ' Clamped to the word range of entry 7: 70000 becomes 65535 and -5
                            ' becomes 0.
                            If (lPosition > 65535) Then lPosition = 65535
                            If (lPosition < 0) Then lPosition = 0
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 7, CInt(lPosition And &HFFFFL))

                        ElseIf (iTbNr = 3) Then
                            '"Speed" - Textbox:
                            iSpeedHex = Dic.SpeedDisplayInHex(CType(sender, TextBox).Text, m_iSpdIndex, m_lGearFact, True)
                            ' Converted with the same speed index and gear factor that ParamUpdate
                            ' uses for display.
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 13, iSpeedHex)
                        End If
                    Catch ex As Exception
                        Exit Sub
                    End Try
                End If
                m_bTbModify(iTbNr) = False
                ' Moving focus off the box also raises its Leave event.
                GB_Setting.Focus()

            Else
                m_bTbModify(iTbNr) = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tag 1 increments; any other Tag value decrements.
    ''' </summary>
    Private Sub BN_RotUpDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BN_RotUp.Click, BN_RotDown.Click
        'Tag = "1": rotation right; "-1": rotation left
        Dim iValue As Integer
        If (PageActiveFlag = True) Then
            iValue = CType(CType(sender, Button).Tag, Integer)

            If (iValue = 1) Then
                ' Increment
                IncOrDec(True)
            Else
                ' Decrement
                IncOrDec(False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A second KeyDown handler for the increment box, next to TB_All_KeyDown; on Enter or Escape
    ''' it moves focus to GB_Increment.
    ''' </summary>
    Private Sub TB_IncPos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_IncPos.KeyDown
        If (PageActiveFlag = True) Then
            If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Escape) Then
                GB_Increment.Focus()
            End If
        End If
    End Sub
#End Region

#Region "Local functions2"

    ''' <summary>
    ''' Parses the distance from m_sIncPos and adds it to, or subtracts it from, the current
    ''' position words. It then splits the result into two words, which go through Sign2Unsign and
    ''' are written to entries 15 (high) and 14 (low). With bInc False, an increment of 100 shifts
    ''' the target by -100.
    ''' </summary>
    Private Sub IncOrDec(ByVal bInc As Boolean)
        If (PageActiveFlag = True) Then
            Dim iRotate As Integer
            Dim lPosition, lCurrentPOS, lNewPosition As Long '(low word and high word of position)
            Dim iRotLeft As Integer '(low word of position)
            Dim iRotRight As Integer '(high word of position)

            If (bInc = True) Then
                iRotate = 1
            Else
                iRotate = -1
            End If
            Try
                ' Parsed on each call with the current gear factor, so the distance follows gear
                ' factor changes.
                lPosition = Dic.PosDispl2Hex(m_sIncPos, m_lGearFact)

                'Read position
                lCurrentPOS = Dic.IntegerFromWords(m_ipsaPosH, m_ipsaPosL)

                'Add/substract increment distance
                lNewPosition = lCurrentPOS + (iRotate * lPosition)

                'Separate position
                iRotRight = Dic.Sign2Unsign(16, Dic.HighWordofInteger(lNewPosition))
                iRotLeft = Dic.Sign2Unsign(16, Dic.LowWordofInteger(lNewPosition))

                'Set new position
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 15, iRotRight)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 14, iRotLeft)

                'Keep increment distance in "normalform"
                m_sIncPos = Dic.PosDisplay(lPosition, m_lGearFact, False, False)

            Catch ex As Exception
                ' Any exception resets the stored increment to zero, formatted as "0.000".
                m_sIncPos = 0.ToString("0.000")
            End Try
        End If
    End Sub
#End Region


End Class
