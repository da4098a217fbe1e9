' Provides the settings page for an encoder reached through feedback: it reads seven local map
' entries, fills the controls from them, and writes the user's changes back into the map.
' ParamActive registers the entries and disables the controls, and each ParamUpdate call refreshes
' the controls from the map, enabling them only when the four identifier words match and feedback
' bit &H4 is set. The event handlers encode text-box, radio-button, combo-box and menu choices
' into map entries 5 and 6. Every write clears NeedNoReset, which ParamUpdate returns and then
' sets back to True. The m_bTBmodify flags stop a refresh from overwriting a text box while the
' user is editing it.
Imports ND30Cfg.C_NBMap
Imports System.IO
Imports System.resources

Public Class ParamEndDatFeedback
    Inherits C_ParamPage

    ''' <summary>
    ''' Loaded in ParamInit; it supplies the L_Input2 caption, which differs between the linear and
    ''' rotary cases.
    ''' </summary>
    Private MyResource As ResourceManager '<= Neue Zeile eingegeben
    ''' <summary>
    ''' Has elements 0 to 4, and ParamUpdate fills elements 1 to 4 from map entries 1 to 4.
    ''' IsEndatInstalled checks for exactly this length of 5.
    ''' </summary>
    Private m_iFileId(4) As Integer
    ''' <summary>
    ''' The raw word from map entry 5. Bit &amp;H4000 selects linear, bits &amp;H3F00 hold the first
    ''' input, and the low byte holds either the second input or a value derived from it.
    ''' </summary>
    Private m_iRefV1 As Integer
    ''' <summary>
    ''' The raw word from map entry 6. After a refresh, exactly one of the bits &amp;H100 to
    ''' &amp;H4000 should be set, one for each CB_Impulse choice.
    ''' </summary>
    Private m_iRODinM As Integer
    Private m_bLinear As Boolean
    ''' <summary>
    ''' Indexed by the sender TextBox's Tag. True while the user edits that box. ParamUpdate checks
    ''' element 1 before overwriting TB_Input1 and element 2 before overwriting TB_Input2.
    ''' </summary>
    Private m_bTBmodify(2) As Boolean
    ''' <summary>
    ''' The byte from map entry 7. Only bit &amp;H4 is examined, through IsERNasFeedback.
    ''' </summary>
    Private m_iFeedback As Integer

    '-----------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        ' The base constructor receives the dictionary and map. ParamInit must run after
        ' InitializeComponent because it only sets fields, but the controls must exist before any
        ' handler touches m_bTBmodify.
        MyBase.New(d, m)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call.
        Me.ParamInit()
    End Sub


    '-----------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------
    Public Overrides Sub ParamActive()

        ' Local entries 1 to 7 are the indices that every getData and setData call on this page
        ' uses.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 7)

        ' Entries 1 to 4 are the words compared in IsEndatInstalled.
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &H3006, C_NBMap.E_ObjSize.ND_XWORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &H3007, C_NBMap.E_ObjSize.ND_XWORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &H3008, C_NBMap.E_ObjSize.ND_XWORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &H3009, C_NBMap.E_ObjSize.ND_XWORD)
        ' Entry 5 is the RefV1 word, entry 6 is the RODinM word and entry 7 is the feedback byte.
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, &HFEDE, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, &HFEE2, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, &HFF05, C_NBMap.E_ObjSize.ND_BYTE)

        ' The entries are registered before the base activation so that the base works on the
        ' complete local list.
        MyBase.ParamActive()

        ' The controls stay disabled until a ParamUpdate finds a valid map with the required
        ' identifier and feedback bit.
        GB_Setting.Enabled = False
        GB_Type.Enabled = False
        ' Clears any edit flags left over from an earlier activation, so the next refresh writes
        ' all text boxes.
        m_bTBmodify(0) = False
        m_bTBmodify(1) = False
        m_bTBmodify(2) = False
    End Sub

    '-----------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------
    Public Overrides Function ParamUpdate() As Boolean

        ' When the local map is not valid, the controls are disabled and the cached fields keep
        ' their previous values.
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then

            ' Element 0 of m_iFileId is never written here.
            m_iFileId(1) = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iFileId(2) = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iFileId(3) = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            m_iFileId(4) = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            m_iRefV1 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)
            m_iRODinM = Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)
            m_iFeedback = Map.getData(C_NBMap.E_MainIndex.LOCAL, 7)

            ' Bit 14 of RefV1 decides between the linear and rotary display. For example, &HD9BB
            ' is linear and &H1905 is rotary.
            m_bLinear = CBool((m_iRefV1 And &H4000))

            ' Both tests are evaluated, because And does not short-circuit. The controls are
            ' enabled only when both are true.
            If (Me.IsEndatInstalled(m_iFileId) And Me.IsERNasFeedback(m_iFeedback)) Then

                '' Aktivieren
                GB_Type.Enabled = True
                GB_Setting.Enabled = True
                BN_DefaultDevice.Enabled = True

                'Take Impulse from Device (RODinM)
                'RODinM   |   Impulse (Kyyy.yzzw)   |   Divider (102) + Range Impulse/Divider (cde)
                'x        |   yyy                   |   zzzz
                '--------------------------------------------
                '64       |   16384                 |   0 to 3
                '128      |   8192                  |   0 to 3
                '256      |   4096                  |   0 to 7
                '512      |   2048                  |   0 to 7
                '1024     |   1024                  |   0 to 7
                '2048     |   512                   |   0 to 11
                '4096     |   256                   |   0 to 11

                If (m_iRODinM > &H4000) Then
                    ' A value above &H4000 is clamped to &H4000 and shown as "64". The DroppedDown
                    ' test keeps the text from changing while the user has the list open.
                    If (Not CB_Impulse.DroppedDown) Then
                        Me.CB_Impulse.Text = "64"
                    End If
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, &H4000)
                    Me.NeedNoReset = False
                ElseIf ((m_iRODinM And &H4000) <> 0) Then
                    If (Not CB_Impulse.DroppedDown) Then
                        Me.CB_Impulse.Text = "64"
                    End If
                    ' If other bits are set beside &H4000, the entry is rewritten to the single
                    ' bit and the page is marked as changed.
                    If (m_iRODinM <> &H4000) Then
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, &H4000)
                        Me.NeedNoReset = False
                    End If
                ElseIf ((m_iRODinM And &H2000) <> 0) Then
                    ' The branches test from the highest bit down, so the highest set bit wins.
                    ' For example, &H0A00 has bit &H800 set, so it shows "512" and the entry is
                    ' rewritten to &H800.
                    If (Not CB_Impulse.DroppedDown) Then
                        Me.CB_Impulse.Text = "128"
                    End If
                    If (m_iRODinM <> &H2000) Then
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, &H2000)
                        Me.NeedNoReset = False
                    End If
                ElseIf ((m_iRODinM And &H1000) <> 0) Then
                    If (Not CB_Impulse.DroppedDown) Then
                        Me.CB_Impulse.Text = "256"
                    End If
                    If (m_iRODinM <> &H1000) Then
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, &H1000)
                        Me.NeedNoReset = False
                    End If
                ElseIf ((m_iRODinM And &H800) <> 0) Then
                    If (Not CB_Impulse.DroppedDown) Then
                        Me.CB_Impulse.Text = "512"
                    End If
                    If (m_iRODinM <> &H800) Then
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, &H800)
                        Me.NeedNoReset = False
                    End If
                ElseIf ((m_iRODinM And &H400) <> 0) Then
                    If (Not CB_Impulse.DroppedDown) Then
                        Me.CB_Impulse.Text = "1024"
                    End If
                    If (m_iRODinM <> &H400) Then
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, &H400)
                        Me.NeedNoReset = False
                    End If
                ElseIf ((m_iRODinM And &H200) <> 0) Then
                    If (Not CB_Impulse.DroppedDown) Then
                        Me.CB_Impulse.Text = "2048"
                    End If
                    If (m_iRODinM <> &H200) Then
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, &H200)
                        Me.NeedNoReset = False
                    End If
                ElseIf ((m_iRODinM And &H100) <> 0) Then
                    If (Not CB_Impulse.DroppedDown) Then
                        Me.CB_Impulse.Text = "4096"
                    End If
                    If (m_iRODinM <> &H100) Then
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, &H100)
                        Me.NeedNoReset = False
                    End If
                Else
                    ' None of the bits from &H100 to &H4000 is set, for example 0 or &H80. The
                    ' page shows "4096" and forces the entry to &H100.
                    If (Not CB_Impulse.DroppedDown) Then
                        Me.CB_Impulse.Text = "4096"
                    End If
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, &H100)
                    Me.NeedNoReset = False
                End If

                If Not m_bTBmodify(1) Then
                    ' The first input is bits 8 to 13 of RefV1. For example, &HD9BB And &H3F00 =
                    ' &H1900, and &H1900 \ 256 = 25.
                    Me.TB_Input1.Text = ((m_iRefV1 And &H3F00) \ 256).ToString("0")
                End If

                ' The radio buttons and caption always follow the map, but the second text box is
                ' left alone while m_bTBmodify(2) is set.
                If (m_bLinear) Then
                    ' RadioButtons
                    RB_TypeLin.Checked = True
                    RB_TypeRot.Checked = False
                    ' Input2
                    L_Input2.Text = MyResource.GetString("L_LInput2")
                    If Not m_bTBmodify(2) Then
                        ' Bit &H8000 records that the linear write used the high-density form with
                        ' divisor 8. Without that bit, the low-density form with divisor 4
                        ' applies.
                        If (m_iRefV1 And &H8000) <> 0 Then ' Interploation Test
                            ' For example, &HD9BB has low byte &HBB = 187, so the box shows 1496.
                            ' That is not the 1500 that was typed, because the write divided by 8
                            ' and dropped the remainder.
                            TB_Input2.Text = ((m_iRefV1 And &HFF) * 8).ToString("0")
                        Else
                            TB_Input2.Text = ((m_iRefV1 And &HFF) * 4).ToString("0")
                        End If
                    End If
                Else
                    ' RadioButtons
                    RB_TypeRot.Checked = True
                    RB_TypeLin.Checked = False
                    ' Input2
                    L_Input2.Text = MyResource.GetString("L_RInput2")
                    If Not m_bTBmodify(2) Then
                        ' Use of RefV1 once in execution
                        Dim iPeriodCount As Integer
                        ' The rotary form stores the first input minus the period count in the low
                        ' byte, so this subtraction recovers the count. For example, &H1905 gives
                        ' 25 - 5 = 20.
                        iPeriodCount = ((((m_iRefV1 And &H3F00) \ 256) - (m_iRefV1 And &HFF)))
                        Me.TB_Input2.Text = (iPeriodCount).ToString("0") 'Strich Bei Rotatorischen SEN Type2.
                    End If
                End If

            Else
                ' Deaktivieren
                GB_Type.Enabled = False
                GB_Setting.Enabled = False
                BN_DefaultDevice.Enabled = False
            End If
        Else
            '' Deaktivieren
            GB_Type.Enabled = False
            GB_Setting.Enabled = False
            BN_DefaultDevice.Enabled = False
        End If

        ' The result is False if any setData on this page ran since the previous call. The flag is
        ' then re-armed for the next cycle.
        ParamUpdate = Me.NeedNoReset
        Me.NeedNoReset = True

    End Function

    '-----------------------------------------------------------------------------------------
    ' Initialisierung der Seite
    '-----------------------------------------------------------------------------------------
    Private Sub ParamInit()
        ' The resource base name is looked up in this class's assembly.
        Me.MyResource = New ResourceManager("ND30Cfg.ParamEDGeberRes", GetType(ParamEndDatFeedback).Assembly) '<= Neue Zeile eingegeben
        m_bTBmodify(0) = False
        m_bTBmodify(1) = False
        m_bTBmodify(2) = False
    End Sub

    '-----------------------------------------------------------------------------------------
    ' Bestimmung des Feedbacks Endat als Motorgeber (Aus RefV1)
    '-----------------------------------------------------------------------------------------
    Private Function IsEndatInstalled(ByVal iID() As Integer) As Boolean
        ' Requires exactly five elements. Index 0 is ignored, and indices 1 to 4 must each equal a
        ' fixed word.
        If (iID.Length <> 5) Then Return False
        If (iID(1) <> &H454E) Then Return False
        If (iID(2) <> &H4441) Then Return False
        If (iID(3) <> &H5420) Then Return False
        If (iID(4) <> &H2020) Then Return False
        Return True
    End Function

    '-----------------------------------------------------------------------------------------
    ' Bestimmung des Feedbacks ERN-Scheibe extern
    '-----------------------------------------------------------------------------------------
    Private Function IsERNasFeedback(ByVal iFeedback As Integer) As Boolean
        ' True when bit 2 (&H4) of the feedback byte is set.
        Return (Not ((iFeedback And &H4) = 0))
    End Function


    '-----------------------------------------------------------------------------------------
    ' Event bei Auswahl der Motortypen
    '-----------------------------------------------------------------------------------------
    Private Sub RB_Types_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_TypeLin.Click, RB_TypeRot.Click
        Dim iInput1 As Integer
        Dim iInput2 As Integer
        Dim iRefV1 As Integer

        ' Handlers ignore events while the page is not active, for example during designer setup
        ' or a programmatic change.
        If Not Me.PageActiveFlag Then
            Exit Sub
        End If

        Try
            ' Text that does not convert falls back to 0 and 0. That gives &H4000 for linear, or
            ' &H808 for rotary after the first input is clamped to 8.
            iInput1 = CInt(TB_Input1.Text)
            iInput2 = CInt(TB_Input2.Text)
        Catch ex As Exception
            iInput1 = 0
            iInput2 = 0
        End Try

        ' Lineartyp wählen
        If RB_TypeLin.Checked Then

            ' Anpassung Input1
            If (iInput1 > 40) Then
                ' The first input is kept between 0 and 40, so it fits the six bits of the &H3F00
                ' field and never reaches bit &H4000.
                iInput1 = 40
            Else
                If (iInput1 < 0) Then
                    iInput1 = 0
                End If
            End If

            ' Anpassung Input2
            If (iInput1 = 0) Then ' User = Auto
                ' A first input of 0 writes the plain linear marker &H4000, which reads back as 0
                ' and 0.
                iInput2 = 0
                iRefV1 = &H4000
            Else
                If (iInput2 > 2047) Then    ' High Densitiy
                    iInput2 = 2047
                    ' The high-density form sets bits &H8000 and &H4000 and stores the second
                    ' input divided by 8. For example, 25 and 1500 give (25 Or &HC0) * 256 + 187 =
                    ' &HD9BB.
                    iRefV1 = ((iInput1 Or &HC0) * 256) + (iInput2 \ 8)
                Else
                    If (iInput2 > 1023) Then  ' Normal Densitiy
                        iRefV1 = ((iInput1 Or &HC0) * 256) + (iInput2 \ 8)
                    Else
                        If (iInput2 >= 0) Then  ' Low Densiti ND130 Compatibel
                            ' The low-density form keeps bit &H4000, clears bit &H8000 and stores
                            ' the second input divided by 4. For example, 25 and 800 give &H5900 +
                            ' 200 = &H59C8, which reads back as 25 and 800.
                            iRefV1 = (((iInput1 Or &H40) And &H7F) * 256) + (iInput2 \ 4)
                        Else
                            iInput2 = 0
                            iRefV1 = &H4000
                        End If
                    End If
                End If
            End If

            ' Only entry 5 is written. The displayed text refreshes on the next ParamUpdate.
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, iRefV1)

        Else
            ' Rotationstyp wählen
            If (iInput1 < 8) Then
                ' A rotary first input is kept between 8 and 40, so bit &H4000 stays clear and the
                ' value reads back as rotary.
                iInput1 = 8
            ElseIf (iInput1 > 40) Then
                iInput1 = 40
            End If

            If (iInput2 < 0) Then
                iInput2 = 0
            ElseIf (iInput2 > iInput1) Then
                ' The period count cannot exceed the first input, so the stored low byte stays
                ' between 0 and the first input.
                iInput2 = iInput1
            Else
                ' Bei normalen Typ die Perioden einlesen
            End If
            ' For example, 25 and 20 give 25 * 256 + 5 = &H1905. ParamUpdate then computes 25 - 5
            ' = 20.
            iRefV1 = (iInput1 * 256) + (iInput1 - iInput2)

            Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, iRefV1)

        End If

        ' Marks the page as changed, even when the encoded word equals the one already in the map.
        Me.NeedNoReset = False

    End Sub

    '-----------------------------------------------------------------------------------------
    ' Event bei der Wahl der Auflösung
    '-----------------------------------------------------------------------------------------
    Private Sub CB_Impulse_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Impulse.SelectedIndexChanged
        Dim iValue As Integer

        If Not Me.PageActiveFlag Then
            Exit Sub
        End If

        ' Each item maps to one bit, in the same table that ParamUpdate decodes. The write is
        ' skipped when the bit already equals the cached RODinM.
        Select Case CB_Impulse.SelectedItem.ToString
            Case "64"
                iValue = &H4000
            Case "128"
                iValue = &H2000
            Case "256"
                iValue = &H1000
            Case "512"
                iValue = &H800
            Case "1024"
                iValue = &H400
            Case "2048"
                iValue = &H200
            Case "4096"
                iValue = &H100
        End Select

        ' The comparison is against the value cached at the last ParamUpdate, not a fresh read of
        ' the map.
        If (iValue <> m_iRODinM) Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, iValue)
            Me.NeedNoReset = False
        End If

    End Sub

    '-----------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------
    Private Sub TB_Inputs_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TB_Input1.MouseDown, TB_Input2.MouseDown
        If Me.PageActiveFlag Then
            ' Clicking into a text box protects it from being overwritten by the next refresh.
            m_bTBmodify(CInt(CType(sender, TextBox).Tag)) = True
        End If
    End Sub

    '-----------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------
    Private Sub TB_Inputs_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_Input1.Enter, TB_Input2.Enter
        If Me.PageActiveFlag Then
            ' Entering by keyboard sets the same protection as a mouse click.
            m_bTBmodify(CInt(CType(sender, TextBox).Tag)) = True
        End If
    End Sub

    '-----------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------
    Private Sub TB_Inputs_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_Input1.Leave, TB_Input2.Leave
        If Me.PageActiveFlag Then
            ' Leaving the box lets the next ParamUpdate show the map value again, including any
            ' clamped or rounded result.
            m_bTBmodify(CInt(CType(sender, TextBox).Tag)) = False
        End If
    End Sub

    '-----------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------
    Private Sub ParamEDGeber_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        If Me.PageActiveFlag Then
            ' Leaving the whole page drops every edit flag, so a return to the page shows fresh
            ' map values.
            m_bTBmodify(0) = False
            m_bTBmodify(1) = False
            m_bTBmodify(2) = False
        End If
    End Sub

    '-----------------------------------------------------------------------------------------
    ' Event bei Endeingabe in die TextBoxen
    '-----------------------------------------------------------------------------------------
    Private Sub TB_Inputs_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_Input1.KeyDown, TB_Input2.KeyDown
        Dim iInput1 As Integer
        Dim iInput2 As Integer
        Dim iRefV1 As Integer

        If Not Me.PageActiveFlag Then
            Exit Sub
        End If

        ' Enter applies the edit and Escape discards it. Both end the edit, and any other key
        ' keeps the box flagged as being edited.
        If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Escape) Then

            If (e.KeyCode = Keys.Enter) Then
                Try
                    ' A conversion failure jumps to the empty Catch, so nothing is written and
                    ' NeedNoReset stays unchanged. The flag is still cleared below.
                    iInput1 = CInt(TB_Input1.Text)
                    iInput2 = CInt(TB_Input2.Text)

                    ' Bestimme den Motortype
                    If RB_TypeLin.Checked Then
                        ' Lineartyp wählen

                        ' Anpassung Input1
                        If (iInput1 > 40) Then
                            iInput1 = 40
                        ElseIf (iInput1 < 0) Then
                            iInput1 = 0
                        End If

                        ' Anpassung Input2
                        If (iInput1 = 0) Then ' User = Auto
                            iInput2 = 0
                            iRefV1 = &H4000
                        Else
                            If (iInput2 > 2047) Then    ' User = High Densitiy
                                iInput2 = 2047
                                iRefV1 = ((iInput1 Or &HC0) * 256) + (iInput2 \ 8)
                            Else
                                If (iInput2 > 1023) Then  ' User = Normal Densitiy
                                    iRefV1 = ((iInput1 Or &HC0) * 256) + (iInput2 \ 8)
                                Else
                                    If (iInput2 >= 0) Then  ' User = Low Densitiy 'ND130 Compatibel
                                        iRefV1 = (((iInput1 Or &H40) And &H7F) * 256) + (iInput2 \ 4)
                                    Else
                                        iInput2 = 0
                                        iRefV1 = &H4000
                                    End If
                                End If
                            End If
                        End If

                        ' The encoding repeats RB_Types_Click. A change to one form must be
                        ' matched in the other, and in the decoding in ParamUpdate.
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, iRefV1)

                    Else
                        ' Rotationstyp wählen

                        ' Anpassung Input1
                        If (iInput1 < 8) Then
                            iInput1 = 8
                        ElseIf (iInput1 > 40) Then
                            iInput1 = 40
                        End If

                        ' Anpassung Input2
                        If (iInput2 < 0) Then
                            iInput2 = 0
                        ElseIf (iInput2 > iInput1) Then
                            iInput2 = iInput1
                        End If

                        ' For example, 30 and 40 clamp the period count to 30, which stores 30 *
                        ' 256 + 0 = &H1E00.
                        iRefV1 = (iInput1 * 256) + (iInput1 - iInput2)

                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, iRefV1)
                    End If

                    Me.NeedNoReset = False
                Catch ex As Exception
                End Try

            End If

            ' Zurücksetzen der Bedienflags
            m_bTBmodify(CInt(CType(sender, TextBox).Tag)) = False
            ' Moving focus off the text box also raises its Leave event. After Escape, the next
            ' refresh replaces the typed text with the map value.
            GB_Setting.Focus()
        Else
            ' Textboxen als Bedienung markieren
            m_bTBmodify(CInt(CType(sender, TextBox).Tag)) = True
        End If

    End Sub

    '-----------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------
    Private Sub BN_DefaultDevice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_DefaultDevice.Click
        Dim oPoint As Point

        If Not Me.PageActiveFlag Then
            Exit Sub
        End If

        ' The menu opens at the button's right edge, level with its top.
        oPoint.X = BN_DefaultDevice.Size.Width
        oPoint.Y = 0
        ' Menu anzeigen
        Me.MyContextMenu.Show(BN_DefaultDevice, oPoint)

    End Sub

    '-----------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------
    Private Sub Item1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item1.Click
        If Not Me.PageActiveFlag Then
            Exit Sub
        End If

        ' Default StandardEnDat
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, &H800)
        ' Sets entry 6 to &H800 (shown as "512") and entry 5 to &H190D. The latter decodes as
        ' rotary with a first input of 25 and 25 - 13 = 12 periods.
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, &H190D)
        Me.NeedNoReset = False
    End Sub

    '-----------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------
    Private Sub Item2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item2.Click
        If Not Me.PageActiveFlag Then
            Exit Sub
        End If

        ' Changes only entry 5. &H5732 decodes as linear low-density, with a first input of &H17 =
        ' 23 and a second input of &H32 * 4 = 200.
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, &H5732)
        Me.NeedNoReset = False

    End Sub

    '-----------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------
    Private Sub Item3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item3.Click
        If Not Me.PageActiveFlag Then
            Exit Sub
        End If

        ' Default HiperFace
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, &H200)
        ' Uses the same entry-5 word as Item1 but sets entry 6 to &H200, which is shown as "2048".
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, &H190D)
        Me.NeedNoReset = False
    End Sub

    '-----------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------
    Private Sub Item4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item4.Click
        If Not Me.PageActiveFlag Then
            Exit Sub
        End If

        ' &HD0D decodes as rotary with a first input of 13 and 13 - 13 = 0 periods. Entry 6
        ' becomes &H200.
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, &H200)
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, &HD0D)
        Me.NeedNoReset = False
    End Sub

    '-----------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------
    Private Sub Item5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item5.Click

    End Sub

    '-----------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------
    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean

        Return (True)

    End Function

End Class
