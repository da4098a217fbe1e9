' A parameter page that registers four local objects in the map, shows them as an activation
' checkbox and a slave address, and writes user edits back. ParamActive must define the map slots
' before ParamUpdate can read them. ParamUpdate sets the controls only while the map is valid. The
' handlers clear NeedNoReset when a change needs a reset, and ParamUpdate reports that flag once.
Partial Public Class ParamProfibusGeneral
    Inherits C_ParamPage
    Private m_iFreigabe0 As Integer
    Private m_iNodeID As Integer
    Private m_iFrCanControl As Integer

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        InitializeComponent()
    End Sub

    Public Overrides Sub ParamActive()
        ' The slots are registered before the base call, so the layout is in place when it runs.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 4)  'map erzeugen
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFF3C, C_NBMap.E_ObjSize.ND_FLAG) 'freigabe
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HC0EE, C_NBMap.E_ObjSize.ND_BYTE) 'Slave Adresse
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFEB2, C_NBMap.E_ObjSize.ND_WORD) 'control
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &HFF52, C_NBMap.E_ObjSize.ND_FLAG) 'Antwortkommando Xref

        MyBase.ParamActive()
    End Sub
    Public Overrides Function ParamUpdate() As Boolean
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then


            m_iFreigabe0 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iNodeID = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iFrCanControl = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)

            GB_Setting.Enabled = True
            ' Control &HFE3C with bit 0 of the release set shows Checked; with bit 0 clear (for
            ' example release 2) it shows Indeterminate; any other control value shows Unchecked.
            If m_iFrCanControl = &HFE3C& And (m_iFreigabe0 And &H1) = 1 Then
                CB_Active.CheckState = CheckState.Checked
            ElseIf m_iFrCanControl = &HFE3C& And Not (m_iFreigabe0 And &H1) = 1 Then
                CB_Active.CheckState = CheckState.Indeterminate
            Else
                CB_Active.CheckState = CheckState.Unchecked
            End If

            ' An address such as 0 or 200 becomes 126, is written back, and makes this update
            ' return False.
            If m_iNodeID > 126 Or m_iNodeID < 1 Then
                m_iNodeID = 126
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, 126)
                NeedNoReset = False
            End If
            NUD_SlaveAddr.Value = m_iNodeID
        Else
            CB_Active.Checked = False
            GB_Setting.Enabled = False
        End If
        Dim lb_out As Boolean
        ' The flag is returned and then set back to True, so each reset request is reported only
        ' once.
        lb_out = NeedNoReset
        NeedNoReset = True
        Return lb_out
    End Function

    Private Sub CB_Active_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Active.Click
        If PageActiveFlag Then
            If CB_Active.Checked Then
                ' Checking writes &HFE3C, the value ParamUpdate reads as active.
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, &HFE3C) ' control
            Else
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, &HFFF3) ' control
            End If

            Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 4, &H81) ' make Echo
            Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 1, 1) ' Freigabe stop

        End If
    End Sub

    Private Sub NUD_SlaveAddr_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_SlaveAddr.ValueChanged
        If PageActiveFlag Then
            Dim Temp As Integer = NUD_SlaveAddr.Value
            If Temp > 126 Or Temp < 1 Then
                Temp = 126
            End If
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, Temp)
            ' ParamUpdate stores m_iNodeID before setting the control, so the change event it
            ' triggers writes the same value and requests no reset.
            If m_iNodeID <> Temp Then
                NeedNoReset = False
            End If
        End If
    End Sub
End Class
