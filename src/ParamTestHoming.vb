Public Class ParamTestHoming
    ''' <summary>
    ''' Passes the dictionary and map on to the base page, then builds the designer controls before
    ''' setting the page's image index.
    ''' </summary>
    Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        ImageIndex = 14

    End Sub

    ''' <summary>
    ''' Fields below hold the last raw values read from map slots 1 to 7 in ParamUpdate; the click
    ''' handlers use m_iRefV1 and m_iRefV2 as the starting values when they flip directions.
    ''' </summary>
    Private m_iFrg512us As Int32
    Private m_iFrgnSoll As Int32
    Private m_iFrgSollwert As Int32
    Private m_iRefV1 As Int32
    Private m_iRefV2 As Int32
    Private m_iRefStatus As Int32
    Private m_iFeedback As Int32

    ''' <summary>
    ''' Edit flags indexed by a text box's Tag (1 for TB_RefV1, 2 for TB_RefV2). While a flag is
    ''' True, ParamUpdate leaves that box's text alone, so a value being typed is not overwritten.
    ''' </summary>
    Private m_bTBModify(2) As Boolean
    ''' <summary>
    ''' Speed scaling index passed to Dic.SpeedDisplay and SpeedDisplayInHex. ParamUpdate sets it
    ''' from bit &amp;H80 of the feedback byte.
    ''' </summary>
    Private m_iSpdIndex As Int32

    ''' <summary>
    ''' Binds local slots 1 to 11 to their object addresses and sizes. The slot numbers used here
    ''' are the ones every other method reads and writes. Edit flags are cleared before the base
    ''' activation runs.
    ''' </summary>
    Public Overrides Sub ParamActive()
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 11)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFEAE, C_NBMap.E_ObjSize.ND_WORD)              'Frg512us
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFEB8, C_NBMap.E_ObjSize.ND_WORD)              'FrgnSoll
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFEBE, C_NBMap.E_ObjSize.ND_WORD)              'FrgSollwert
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &HFEDE, C_NBMap.E_ObjSize.ND_WORD)              'RefV1
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, &HFEE0, C_NBMap.E_ObjSize.ND_WORD)              'RefV2
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, &HFF79, C_NBMap.E_ObjSize.ND_BYTE)              'RefStatus
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, &HFF05, C_NBMap.E_ObjSize.ND_BYTE)              'Feedback
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 8, &HFEA6, C_NBMap.E_ObjSize.ND_WORD)              'Istwert001
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 9, &HFEDA, C_NBMap.E_ObjSize.ND_WORD)              'Istwert001
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 10, &HFEDC, C_NBMap.E_ObjSize.ND_WORD)             'Istwert002
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 11, &HFECA, C_NBMap.E_ObjSize.ND_WORD)             'RefMode

        For ai As Int32 = 0 To 2
            m_bTBModify(ai) = False
        Next


        MyBase.ParamActive()
    End Sub

    ''' <summary>
    ''' Refreshes the page from the map. When the local data is invalid, it only shows "--" in text
    ''' boxes that are not being edited, and it returns True in both cases.
    ''' </summary>
    Public Overrides Function ParamUpdate() As Boolean
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            m_iFrg512us = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iFrgnSoll = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iFrgSollwert = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)

            m_iRefV1 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            m_iRefV2 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)

            m_iRefStatus = Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)
            m_iFeedback = Map.getData(C_NBMap.E_MainIndex.LOCAL, 7)

            ' Example: a feedback byte of &H85 has bit 7 set and selects speed index 1; a byte of
            ' &H05 selects index 0.
            If (m_iFeedback And &H80) <> 0 Then
                m_iSpdIndex = 1
            Else
                m_iSpdIndex = 0
            End If

            ' Checked only when all three enable slots hold exactly the values CB_Activate_Click
            ' writes for activation. Unchecked needs slots 1 and 3 both to differ from those
            ' values. Any other mix, such as slot 1 matching but slot 3 not, shows Indeterminate.
            If (m_iFrg512us = &H1E4) And (m_iFrgnSoll = &HFE46) And m_iFrgSollwert = &HFE4C Then
                CB_Activate.CheckState = CheckState.Checked
            ElseIf (Not m_iFrg512us = &H1E4) And Not (m_iFrgSollwert = &HFE4C) Then
                CB_Activate.CheckState = CheckState.Unchecked
            Else
                CB_Activate.CheckState = CheckState.Indeterminate
            End If

            If Not m_bTBModify(1) Then
                TB_RefV1.Text = Dic.SpeedDisplay(m_iRefV1, m_iSpdIndex, 0, True).ToString("0.000")
            End If

            If Not m_bTBModify(2) Then
                TB_RefV2.Text = Dic.SpeedDisplay(m_iRefV2, m_iSpdIndex, 0, True).ToString("0.000")
            End If

            ' The direction radio buttons follow the sign of the reference value V1 after
            ' Dic.Unsign2Sign with width 16.
            If Dic.Unsign2Sign(16, m_iRefV1) >= 0 Then
                RB_Positive.Checked = True
            Else
                RB_Negative.Checked = True
            End If

            ' If none of the three mode buttons is checked, GB_ToZero keeps its previous enabled
            ' state.
            If RB_SwOnly.Checked = True Then
                GB_ToZero.Enabled = False
            ElseIf (RB_SwZero.Checked = True) Or (RB_ZeroOnly.Checked = True) Then
                GB_ToZero.Enabled = True
            End If


            'statusBit
            '
            If (m_iRefStatus = 1) Or (m_iRefStatus = 65) Then   'weil Home==Y.1 
                LB_LampeOk.ImageIndex = 1
                LB_LampeRefV1.ImageIndex = 0
                LB_LampeRefV2.ImageIndex = 0
            Else
                LB_LampeOk.ImageIndex = 0
            End If
            If (m_iRefStatus = 0) Then         'Stop
                LB_LampeStop.ImageIndex = 2
                LB_LampeRefV1.ImageIndex = 0
                LB_LampeRefV2.ImageIndex = 0
            Else
                LB_LampeStop.ImageIndex = 0
            End If

            ' Status 193 (&HC1) has bit 7 set and low bits 1, which would reach Case 1 below. It
            ' is caught here first, so it lights V2 instead of V1.
            If (m_iRefStatus = 193) Then
                LB_LampeRefV1.ImageIndex = 0
                LB_LampeRefV2.ImageIndex = 1
            ElseIf (m_iRefStatus And &H80) <> 0 Then
                ' The low three bits choose which reference lamp lights: 1 lights V1, 2 or 3 light
                ' V2, and anything else lights neither. Without bit 7, both lamps keep the state
                ' set above.
                Select Case (m_iRefStatus And 7)
                    Case 1
                        LB_LampeRefV1.ImageIndex = 1
                        LB_LampeRefV2.ImageIndex = 0
                    Case 2 To 3
                        LB_LampeRefV1.ImageIndex = 0
                        LB_LampeRefV2.ImageIndex = 1
                    Case Else
                        LB_LampeRefV1.ImageIndex = 0
                        LB_LampeRefV2.ImageIndex = 0
                End Select
            End If
        Else
            If Not m_bTBModify(1) Then
                TB_RefV1.Text = "--"
            End If
            If Not m_bTBModify(2) Then
                TB_RefV2.Text = "--"
            End If

        End If

        Return True
    End Function


    Private Sub CB_Activate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Activate.Click
        If Me.PageActiveFlag Then

            ' Writes one of two fixed triples to slots 1 to 3. The activation triple is the same
            ' one ParamUpdate tests for the Checked state. Slot 2 gets the same value either way.
            If CB_Activate.Checked = True Then
                'aktivieren
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, &H1E4)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, &HFE46)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, &HFE4C)
            Else
                'deaktivierem
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, &H1EA)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, &HFE46)
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, &HFE60)
            End If

        End If
    End Sub

    Private Sub RB_PosNeg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Negative.Click, RB_Positive.Click
        If Me.PageActiveFlag Then
            Dim RefV1 As Int32
            Dim RefV2 As Int32

            ' Positive makes V1 zero or positive and V2 zero or negative; Negative does the
            ' reverse. The two references therefore always get opposite signs, while their sizes
            ' stay as last read.
            If RB_Positive.Checked Then
                'positive
                RefV1 = Dic.Unsign2Sign(16, m_iRefV1)
                If RefV1 < 0 Then
                    RefV1 = -RefV1
                End If

                RefV2 = Dic.Unsign2Sign(16, m_iRefV2)
                If RefV2 > 0 Then
                    RefV2 = -RefV2
                End If

            Else
                'negative
                RefV1 = Dic.Unsign2Sign(16, m_iRefV1)
                If RefV1 > 0 Then
                    RefV1 = -RefV1
                End If

                RefV2 = Dic.Unsign2Sign(16, m_iRefV2)
                If RefV2 < 0 Then
                    RefV2 = -RefV2
                End If

            End If

            Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, Dic.Sign2Unsign(16, RefV1))
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, Dic.Sign2Unsign(16, RefV2))

        End If
    End Sub

    Private Sub TB_Ref_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_RefV1.Enter, TB_RefV2.Enter
        If Me.PageActiveFlag Then
            Dim tempNix As Int32

            ' The Tag of the sending text box selects its edit flag, so the Tag must be 1 or 2 to
            ' fit the three-entry array.
            tempNix = CType(CType(sender, System.Windows.Forms.TextBox).Tag, Int32)

            m_bTBModify(tempNix) = True
        End If
    End Sub

    Private Sub TB_Ref_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_RefV1.Leave, TB_RefV2.Leave
        If Me.PageActiveFlag Then
            Dim tempNix As Int32

            tempNix = CType(CType(sender, System.Windows.Forms.TextBox).Tag, Int32)

            m_bTBModify(tempNix) = False
        End If
    End Sub

    Private Sub TB_Ref_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_RefV1.KeyDown, TB_RefV2.KeyDown
        If Me.PageActiveFlag Then
            ' Enter and Escape both end editing and move focus to GB_Speed. Any other key marks
            ' the box as being edited again.
            If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Escape) Then
                Dim tempR As Double
                Dim tempWert As Int32
                Dim tempNix As Int32
                Dim tempOther As Int32

                If e.KeyCode = Keys.Enter Then
                    Try
                        ' The sign typed by the user is dropped. The direction comes only from
                        ' RB_Positive, and Case 1 and Case 2 apply it in opposite ways.
                        tempR = Math.Abs(CType(CType(sender, System.Windows.Forms.TextBox).Text, Double))
                        tempWert = Dic.SpeedDisplayInHex(tempR, m_iSpdIndex, 0, True)
                        Select Case CType(CType(sender, System.Windows.Forms.TextBox).Tag, Int32)
                            Case 1
                                'Referenzwert v1
                                If Not RB_Positive.Checked Then
                                    tempWert = -tempWert
                                End If

                                tempNix = 4
                            Case 2
                                'Referenzwert v2
                                tempOther = Dic.SpeedDisplayInHex(Math.Abs(CType(TB_RefV1.Text, Double)), m_iSpdIndex, 0, True)
                                If tempOther < tempWert Then
                                    tempWert = tempOther
                                End If

                                If RB_Positive.Checked Then
                                    tempWert = -tempWert
                                End If

                                tempNix = 5
                        End Select

                        ' If the text is not a number, the conversion throws and the empty Catch
                        ' skips this write. The flag is still cleared below, so the next
                        ' ParamUpdate puts back the stored value.
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, tempNix, Dic.Sign2Unsign(16, tempWert))

                    Catch ex As Exception
                    End Try
                End If
                m_bTBModify(CType(CType(sender, System.Windows.Forms.TextBox).Tag, Int32)) = False
                GB_Speed.Focus()
            Else
                m_bTBModify(CType(CType(sender, System.Windows.Forms.TextBox).Tag, Int32)) = True
            End If

        End If

    End Sub

    Private Sub ParamReferenzfahrt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        If Me.PageActiveFlag Then
            ' Clears all edit flags when the page loses focus, so that ParamUpdate shows map
            ' values again.
            For ai As Int32 = 0 To 2
                m_bTBModify(ai) = False
            Next
        End If
    End Sub

    Private Sub BN_Start_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BN_Start.Click
        If Me.PageActiveFlag Then
            ' Writes a start command to the status slot 6, chosen by the homing mode and the
            ' zero-direction option. In the two zero modes, nothing is written if no direction
            ' option is checked.
            If RB_SwOnly.Checked Then
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, &H80)
            ElseIf RB_SwZero.Checked Then
                If RB_ShortNull.Checked Then
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, &HA0)
                ElseIf RB_PosNull.Checked Then
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, &HA8)
                ElseIf RB_NegNull.Checked Then
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, &HB8)
                End If
            ElseIf RB_ZeroOnly.Checked Then
                If RB_ShortNull.Checked Then
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, &HC0)
                ElseIf RB_PosNull.Checked Then
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, &HC8)
                ElseIf RB_NegNull.Checked Then
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, &HD8)
                End If
            End If
        End If
    End Sub

    Private Sub BN_IstwertSetzen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BN_IstwertSetzen.Click
        If Me.PageActiveFlag Then
            ' Writes fixed values to slots 8 to 11 in a single click. Slot 11 is the one named as
            ' the reference mode in ParamActive.
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 8, &H0)
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 9, &HFFFF)
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 10, &HFFFF)
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 11, &H1EE)
        End If
    End Sub

End Class
