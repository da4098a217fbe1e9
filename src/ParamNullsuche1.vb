''' <summary>
''' Shows three speed setpoints from the local map as rpm labels and slider positions, and writes
''' slider moves back into the same map entries. ParamActive registers eight entries before calling
''' the base class. ParamUpdate turns each raw 16-bit word into a signed value, scales it by the
''' factor of the selected parameter set, and clamps it to ±26844 for the sliders. The scroll
''' handlers write only while PageActiveFlag is set, and they keep the first two setpoints at
''' opposite signs.
''' </summary>
Public Class ParamNullsuche1

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        'Aufruf fr den Windows Form-Designer bentigt.
        InitializeComponent()

        'Fgen Sie alle Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    Overrides Sub ParamActive()

        ' Request Parameters
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 8)
        ' Indices 1 to 3 are read by ParamUpdate and written by the scroll handlers, and index 6
        ' supplies the parameter-set bit; indices 4, 5, 7 and 8 are registered but not used in
        ' this class.
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 65246, C_NBMap.E_ObjSize.ND_WORD)    'iRef_Sollwert1
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65248, C_NBMap.E_ObjSize.ND_WORD)    'iRef_Sollwert2
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 65238, C_NBMap.E_ObjSize.ND_WORD)    'Nullp0
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 65401, C_NBMap.E_ObjSize.ND_WORD)    'iRef_Istwert1
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, 65232, C_NBMap.E_ObjSize.ND_WORD)    'iRef_Pos0

        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, 65285, C_NBMap.E_ObjSize.ND_WORD)    'ParamSatz
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, 65242, C_NBMap.E_ObjSize.ND_WORD)    'fRef_nullsuchdrehzahl
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 8, 65244, C_NBMap.E_ObjSize.ND_WORD)

        MyBase.ParamActive()
    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        Dim ValTmp As Integer
        Dim DrehzFaktor As Double
        Dim paramsatz As Integer

        ' Without valid data the labels show dashes and the sliders keep their last positions;
        ' with valid data, bit 0x80 of entry 6 selects parameter set 1, so 0x85 gives set 1 and
        ' 0x05 gives set 0.
        If (Me.Map.isValid(C_NBMap.E_MainIndex.LOCAL) = True) Then

            ' Paramsatz abfragen Für die Drehzahlberechnung
            If (Map.getData(C_NBMap.E_MainIndex.LOCAL, 6) And &H80) > 0 Then
                paramsatz = 1
            Else
                paramsatz = 0
            End If

            ValTmp = Me.Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            ' Sign-extends the 16-bit word, so 65535 becomes -1 and 32768 becomes -32768, while
            ' values below 32768 stay positive.
            If (ValTmp >= 32768) Then ValTmp = ValTmp Or &HFFFF0000

            ' The label shows the signed raw value times the set's factor; a raw value of 1000
            ' with a factor of 0.5 reads "500.0 Upm".
            DrehzFaktor = ValTmp * Dic.DrehzahlFaktor(paramsatz)

            LB_RefV1.Text = DrehzFaktor.ToString("0.0") & " Upm"

            ' Only the slider value is clamped: a raw 30000 still shows its full rpm in the label,
            ' but the slider stops at 26844.
            If (ValTmp > 26844) Then ValTmp = 26844
            If (ValTmp < -26844) Then ValTmp = -26844
            TB_RefV1.Value = ValTmp

            ValTmp = Me.Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            If (ValTmp >= 32768) Then ValTmp = ValTmp Or &HFFFF0000
            DrehzFaktor = ValTmp * Dic.DrehzahlFaktor(paramsatz)
            LB_RefV2.Text = DrehzFaktor.ToString("0.0") & " Upm"

            If (ValTmp > 26844) Then ValTmp = 26844
            If (ValTmp < -26844) Then ValTmp = -26844
            TB_RefV2.Value = ValTmp

            ValTmp = Me.Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            If (ValTmp >= 32768) Then ValTmp = ValTmp Or &HFFFF0000
            DrehzFaktor = ValTmp * Dic.DrehzahlFaktor(paramsatz)
            LB_Nullp.Text = DrehzFaktor.ToString("0.0") & " Upm"

            If (ValTmp > 26844) Then ValTmp = 26844
            If (ValTmp < -26844) Then ValTmp = -26844
            TB_RefV3.Value = ValTmp

        Else
            LB_Nullp.Text = "--"
            LB_RefV1.Text = "--"
            LB_RefV2.Text = "--"
        End If

        ' Ende
        Return True
    End Function

    Private Sub TB_RefV1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_RefV1.Scroll
        Dim tmp1 As Integer
        Dim tmp2 As Integer

        'Spur vermeiden.
        If PageActiveFlag = True Then
            tmp1 = TB_RefV1.Value
            tmp2 = TB_RefV2.Value
            ' If both sliders point the same way, the other value is negated before writing, so
            ' 100 and 50 go out as 100 and -50; the other slider itself only moves at the next
            ' ParamUpdate.
            If (tmp1 > 0 And tmp2 > 0) Or (tmp1 < 0 And tmp2 < 0) Then
                tmp2 = -tmp2
            End If
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, tmp1)    ' Ausgabe
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, tmp2)
        End If
    End Sub

    Private Sub TB_RefV2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_RefV2.Scroll
        Dim tmp1 As Integer
        Dim tmp2 As Integer

        'Spur vermeiden.
        If PageActiveFlag = True Then
            tmp1 = TB_RefV1.Value
            tmp2 = TB_RefV2.Value

            If (tmp1 > 0 And tmp2 > 0) Or (tmp1 < 0 And tmp2 < 0) Then
                ' Mirrors the first handler, but here the first value is negated because the
                ' second slider was the one moved.
                tmp1 = -tmp1
            End If

            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, tmp1)
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, tmp2)
        End If
    End Sub

    Private Sub TB_refv3_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_RefV3.Scroll
        'Spur vermeiden.
        If PageActiveFlag = True Then
            ' The third setpoint is written unchanged, with no sign coupling to the other two.
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, TB_RefV3.Value)    ' Ausgabe
        End If
    End Sub

    Private Sub TB_NPIOffset_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_NPIOffset.TextChanged
        'Spur vermeiden.
        If PageActiveFlag = True Then
        End If
    End Sub
End Class
