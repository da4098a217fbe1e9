' Shows and edits five drive objects registered under the map's LOCAL index: two speed references,
' a feedback byte, a positioning window and a gear factor. ParamActive registers these objects and
' clears the edit flags before the base activation, and ParamUpdate later reads them back into the
' text boxes. The shared m_bTBModify flags are indexed by each text box's Tag. Enter and ordinary
' keys set a flag, while Leave, Enter and Escape clear it, so refreshes don't overwrite what the
' user is typing. Pressing Enter converts the text and writes it back with Map.setData, and the
' sign radio buttons rewrite both references with opposite signs.
Partial Public Class ParamProfibusApplication
    Inherits C_ParamPage
    Private m_iRefV1 As Integer
    Private m_iRefV2 As Integer
    Private m_iFeedback As Integer
    ''' <summary>
    ''' Holds the gear factor as an unsigned 32-bit value; 0 and 4294967295 pick special units in
    ''' GetDistUnit.
    ''' </summary>
    Private m_lGearFact As Long
    Private m_iWindow As Integer
    ''' <summary>
    ''' Set to 0 or 1 from bit 7 of the feedback byte, and passed to every speed conversion as the
    ''' conversion selector.
    ''' </summary>
    Private m_iSpdIndex As Integer
    ''' <summary>
    ''' Indexed by the text box Tag values 1 to 3 that the key handler switches on; while a flag is
    ''' True, ParamUpdate leaves that box alone.
    ''' </summary>
    Private m_bTBModify(3) As Boolean

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        'system generated
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Dropping every flag when the page loses focus lets the next refresh repaint all boxes.
    ''' </summary>
    Private Sub ParamProfibus_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        If Me.PageActiveFlag Then
            'initialise the correponding flags
            m_bTBModify(0) = False
            m_bTBModify(1) = False
            m_bTBModify(2) = False
            m_bTBModify(3) = False
        End If
    End Sub

    Public Overrides Sub ParamActive()

        ' Local variables initialization
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 5)
        ' Slots 1 to 5 are read back by ParamUpdate in this order, with sizes word, word, byte,
        ' word and long.
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 65246, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65248, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 65285, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 65240, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, 49230, C_NBMap.E_ObjSize.ND_LONG)

        'initialise the correponding flags
        m_bTBModify(0) = False
        m_bTBModify(1) = False
        m_bTBModify(2) = False
        m_bTBModify(3) = False

        ' The base activation runs last, after the LOCAL objects and flags are set.
        MyBase.ParamActive()
    End Sub

    Public Overrides Function ParamUpdate() As Boolean

        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            m_iRefV1 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iRefV2 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iFeedback = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            m_iWindow = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            ' The mask keeps only the low 32 bits, so if getData yields -1 the result is
            ' 4294967295, which GetDistUnit shows as "Inc".
            m_lGearFact = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5) And &HFFFFFFFFL

            GB_Homing.Enabled = True
            ' Example: a feedback value of &H85 has bit 7 set and gives index 1, while &H05 gives
            ' index 0.
            If (m_iFeedback And &H80) = 128 Then
                m_iSpdIndex = 1
            Else
                m_iSpdIndex = 0
            End If
            'update the reference 1 text box
            If Not m_bTBModify(1) Then
                TB_RefV1.Text = Dic.SpeedDisplay(m_iRefV1, m_iSpdIndex, 0, True).ToString("0.000")
            End If

            'update the reference 2 text box
            If Not m_bTBModify(2) Then
                TB_RefV2.Text = Dic.SpeedDisplay(m_iRefV2, m_iSpdIndex, 0, True).ToString("0.000")
            End If

            'update the positioning window unit
            LB_DistanceUnit.Text = GetDistUnit()

            'update the positionoing window text box
            If Not m_bTBModify(3) Then
                TB_Window.Text = Dic.PosDisplay(m_iWindow, m_lGearFact, False, False)
            End If
        Else
            ' When the map data is not valid, the boxes show "--" and all flags drop, so the next
            ' valid read repaints everything.
            GB_Homing.Enabled = False
            TB_RefV1.Text = "--"
            TB_RefV2.Text = "--"
            TB_Window.Text = "--"

            'initialise the correponding flags
            m_bTBModify(0) = False
            m_bTBModify(1) = False
            m_bTBModify(2) = False
            m_bTBModify(3) = False
        End If

        ' Returns the NeedNoReset value held before this call and then sets it back to True, so a
        ' False set elsewhere is reported once.
        ParamUpdate = NeedNoReset
        NeedNoReset = True

    End Function

    Private Sub TB_References_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_RefV1.Leave, TB_RefV2.Leave, TB_Window.Leave
        Dim iMode As Integer

        If Me.PageActiveFlag Then
            ' The Tag is converted implicitly to an Integer and used as the flag index.
            iMode = CType(sender, TextBox).Tag

            'initialise the correponding flags
            m_bTBModify(iMode) = False
        End If
    End Sub

    Private Sub TB_References_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_RefV1.Enter, TB_RefV2.Enter, TB_Window.Enter
        Dim iMode As Integer

        If Me.PageActiveFlag Then
            iMode = CType(sender, TextBox).Tag

            'initialise the correponding flags
            m_bTBModify(iMode) = True
        End If
    End Sub

    Private Sub TB_References_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_RefV1.KeyDown, TB_RefV2.KeyDown, TB_Window.KeyDown
        Dim iMode As Integer

        If Me.PageActiveFlag Then
            iMode = CType(sender, TextBox).Tag
            ' Enter commits and Escape cancels; both clear the flag and move focus away. Any other
            ' key marks the box as being edited.
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Escape Then
                If e.KeyCode = Keys.Enter Then
                    'send the new values to the drive, if they are valid

                    Try
                        Dim iRef As Integer
                        ' Only the magnitude is converted, because the sign comes from the radio
                        ' buttons. If the text is not numeric, CDbl throws and the empty Catch
                        ' discards the edit.
                        iRef = Dic.SpeedDisplayInHex(Math.Abs(CDbl(CType(sender, TextBox).Text)), m_iSpdIndex, 0, True)
                        Select Case iMode
                            'nouvelle valeur de la chaine de REF 1 - reference 1 - vitesse 1
                            Case 1
                                'save the sign in the negative flag
                                If Not RB_Positive.Checked Then iRef = 0 - iRef
                                ' Sign2Unsign(16, ...) stores the signed reference as a 16-bit
                                ' word.
                                Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, Dic.Sign2Unsign(16, iRef))

                                'nouvelle valeur de la chaine de REF 2 - reference 2 - vitesse 2
                            Case 2
                                'Ref 2 can't be superior to Ref1 so first check the ref 1 for the max value
                                Dim iRefMax As Integer
                                ' Caps reference 2's magnitude at reference 1's, read from
                                ' TB_RefV1. Example: with reference 1 at 100, typing 150 stores
                                ' 100.
                                iRefMax = Dic.SpeedDisplayInHex(Math.Abs(CDbl(TB_RefV1.Text)), m_iSpdIndex, 0, True)
                                If iRefMax < iRef Then
                                    iRef = iRefMax
                                End If
                                ' Reference 2 takes the opposite sign to reference 1, so it is
                                ' negative while Positive is checked.
                                If RB_Positive.Checked Then iRef = 0 - iRef
                                Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, Dic.Sign2Unsign(16, iRef))
                                'nouvelle valeur de la chaine de FENETRE de positionnement - positioning window
                            Case 3
                                Dim iNewHex As Long
                                iNewHex = Dic.PosDispl2Hex(CType(sender, TextBox).Text, m_lGearFact)

                                ' Clamps the value to 0..65535 to fit the word-sized window
                                ' object.
                                If iNewHex > 65535 Then iNewHex = 65535
                                If iNewHex < 0 Then iNewHex = 0
                                Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, CInt(iNewHex And 65535))

                        End Select
                    Catch x As Exception
                    End Try
                End If

                'initialise the correponding flag
                m_bTBModify(iMode) = False
                ' Moving focus to GB_Homing takes it off the text box, so the edit ends there.
                GB_Homing.Focus()
            Else
                'initialise the correponding flag
                m_bTBModify(iMode) = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds both references from the last values read while keeping their magnitudes. Positive
    ''' forces reference 1 to be at least 0 and reference 2 at most 0, and Negative does the
    ''' reverse. Example: with Positive, reference 1 of -500 becomes 500 and reference 2 of 500
    ''' becomes -500.
    ''' </summary>
    Private Sub RB_PosNeg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Negative.Click, RB_Positive.Click
        If Me.PageActiveFlag Then
            Dim iRefV, iRefV2 As Integer

            If RB_Positive.Checked Then
                iRefV = Dic.Unsign2Sign(16, m_iRefV1)
                If iRefV < 0 Then iRefV = 0 - iRefV
                iRefV2 = Dic.Unsign2Sign(16, m_iRefV2)
                If iRefV2 > 0 Then iRefV2 = 0 - iRefV2
            Else
                iRefV = Dic.Unsign2Sign(16, m_iRefV1)
                If iRefV > 0 Then iRefV = 0 - iRefV
                iRefV2 = Dic.Unsign2Sign(16, m_iRefV2)
                If iRefV2 < 0 Then iRefV2 = 0 - iRefV2
            End If
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, Dic.Sign2Unsign(16, iRefV))
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, Dic.Sign2Unsign(16, iRefV2))
        End If
    End Sub

    Private Function GetDistUnit() As String

        ' 0 gives degrees and 4294967295 gives "Inc"; every other value gives "mm", since both
        ' branches of Case Else return it.
        Select Case m_lGearFact

            Case 0 'angular unit
                Return "°"

            Case 4294967295
                Return "Inc"

            Case Else
                If m_lGearFact < 0 Or m_lGearFact > 4294967296 Then
                    Return "mm"
                Else
                    Return "mm"
                End If
        End Select

    End Function

End Class
