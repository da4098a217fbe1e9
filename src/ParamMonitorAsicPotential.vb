''' <summary>
''' Shows a page of nine values read through the map. Two registers have their single bits
''' highlighted, and seven counts are printed as whole numbers. ParamActive must run first: it sizes
''' the LOCAL index to nine slots and binds each slot to an address and size, then hands over to the
''' base class. ParamUpdate reads the slots back by the same numbers, so the slot order in both
''' methods must match. Two check boxes write bits 2 and 3 of slot 2 back through the map.
''' </summary>
Public Class ParamMonitorAsicPotential
    Inherits C_ParamPage

    ''' <summary>
    ''' These fields cache the last values read. They change only when the map reports LOCAL as
    ''' valid.
    ''' </summary>
    Private m_i_PSR As Integer
    Private m_i_PCR As Integer
    Private m_i_BALCNT As Integer
    Private m_i_UZK As Integer
    Private m_iT0 As Integer
    Private m_iT1 As Integer
    Private m_iT2 As Integer
    Private m_iT3 As Integer
    Private m_iT4 As Integer

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        InitializeComponent()
        Me.VisibleAbUserLevel = 2
        Me.ImageIndex = 4
    End Sub

    Public Overrides Sub ParamActive()
        ' The maximum index is set before any slot is bound. Slots run 1 to 9, matching the nine
        ' setObj calls below.
        Me.Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 9)

        Me.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFF87, C_NBMap.E_ObjSize.ND_BYTE)         'PSR
        ' Slot 2 uses the flag size, unlike the byte-sized slots around it. The check box handlers
        ' set and clear its bits.
        Me.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFF86, C_NBMap.E_ObjSize.ND_FLAG)         'PCR
        Me.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HC404, C_NBMap.E_ObjSize.ND_BYTE)         'BalCnt
        Me.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &HF007, C_NBMap.E_ObjSize.ND_BYTE)         'IuZk
        Me.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, &HFFF8, C_NBMap.E_ObjSize.ND_BYTE)         'T0
        Me.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, &HFFF9, C_NBMap.E_ObjSize.ND_BYTE)         'T1
        Me.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, &HFFFA, C_NBMap.E_ObjSize.ND_BYTE)         'T2
        Me.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 8, &HFFFB, C_NBMap.E_ObjSize.ND_BYTE)         'T3
        Me.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 9, &HFFFC, C_NBMap.E_ObjSize.ND_BYTE)         'T4

        ' The base call comes last, so all nine slots are already bound when the base class
        ' activates the page.
        MyBase.ParamActive()
    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        ' When the data is not valid, only the seven text labels show "--". The bit labels and
        ' check boxes keep the colors from the last valid read.
        If (Me.Map.isValid(C_NBMap.E_MainIndex.LOCAL)) Then
            'Daten holen
            Me.m_i_PSR = Me.Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            Me.m_i_PCR = Me.Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            Me.m_i_BALCNT = Me.Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            Me.m_i_UZK = Me.Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            Me.m_iT0 = Me.Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)
            Me.m_iT1 = Me.Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)
            Me.m_iT2 = Me.Map.getData(C_NBMap.E_MainIndex.LOCAL, 7)
            Me.m_iT3 = Me.Map.getData(C_NBMap.E_MainIndex.LOCAL, 8)
            Me.m_iT4 = Me.Map.getData(C_NBMap.E_MainIndex.LOCAL, 9)

            'Die Bitfelder einfaerben.
            Me.DecideFontColor(Me.m_i_PSR, 0, Me.LB_PSRbit0)
            Me.DecideFontColor(Me.m_i_PSR, 1, Me.LB_PSRbit1)
            Me.DecideFontColor(Me.m_i_PSR, 3, Me.LB_PSRbit3)
            Me.DecideFontColor(Me.m_i_PSR, 4, Me.LB_PSRbit4)
            Me.DecideFontColor(Me.m_i_PSR, 5, Me.LB_PSRbit5)
            Me.DecideFontColor(Me.m_i_PSR, 6, Me.LB_PSRbit6)
            Me.DecideFontColor(Me.m_i_PSR, 7, Me.LB_PSRbit7)

            Me.DecideFontColor(Me.m_i_PCR, 0, Me.LB_PCRbit0)
            Me.DecideFontColor(Me.m_i_PCR, 1, Me.LB_PCRbit1)
            ' Bits 2 and 3 go to the check boxes. Only their text color follows the data here.
            Me.DecideFontColor(Me.m_i_PCR, 2, Me.CB_PCRbit2)
            Me.DecideFontColor(Me.m_i_PCR, 3, Me.CB_PCRbit3)
            Me.DecideFontColor(Me.m_i_PCR, 4, Me.LB_PCRbit4)
            Me.DecideFontColor(Me.m_i_PCR, 5, Me.LB_PCRbit5)
            Me.DecideFontColor(Me.m_i_PCR, 6, Me.LB_PCRbit6)
            Me.DecideFontColor(Me.m_i_PCR, 7, Me.LB_PCRbit7)

            'Texte einsetzen
            Me.LB_BalCnt.Text = Me.m_i_BALCNT.ToString("0")
            Me.LB_UZK.Text = Me.m_i_UZK.ToString("0")
            Me.LB_T0.Text = Me.m_iT0.ToString("0")
            Me.LB_T1.Text = Me.m_iT1.ToString("0")
            Me.LB_T2.Text = Me.m_iT2.ToString("0")
            Me.LB_T3.Text = Me.m_iT3.ToString("0")
            Me.LB_T4.Text = Me.m_iT4.ToString("0")
        Else
            Me.LB_BalCnt.Text = "--"
            Me.LB_UZK.Text = "--"
            Me.LB_T0.Text = "--"
            Me.LB_T1.Text = "--"
            Me.LB_T2.Text = "--"
            Me.LB_T3.Text = "--"
            Me.LB_T4.Text = "--"
        End If
        ' The function returns True on both branches.
        Return True
    End Function

    Private Sub DecideFontColor(ByVal iVal As Integer, ByVal iBit As Integer, ByRef cControl As Control)
        Dim iMask As Integer

        ' The mask is 2 raised to iBit. The Double result converts to Integer, so iBit 3 gives a
        ' mask of 8.
        iMask = 2 ^ iBit
        ' With iVal 44 (binary 101100), 44 And 8 = 8, so the label turns red. With iBit 0, 44 And
        ' 1 = 0, so the label gets the default color.
        If ((iVal And iMask) <> 0) Then
            cControl.ForeColor = Color.Red
        Else
            cControl.ForeColor = Control.DefaultForeColor
        End If
    End Sub

    Private Sub CB_PCRbit2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_PCRbit2.Click
        ' The flag check means the map is written only while the page is active.
        If (Me.PageActiveFlag) Then
            If (Me.CB_PCRbit2.Checked) Then
                ' The value 4 is the mask for bit 2 of slot 2, matching the bit this box shows in
                ' ParamUpdate.
                Me.Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 2, 4)
            Else
                Me.Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 2, 4)
            End If
        End If
    End Sub

    Private Sub CB_PCRbit3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_PCRbit3.Click
        If (Me.PageActiveFlag) Then
            If (Me.CB_PCRbit3.Checked) Then
                ' The value 8 is the mask for bit 3 of slot 2.
                Me.Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 2, 8)
            Else
                Me.Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 2, 8)
            End If
        End If
    End Sub
End Class
