''' <summary>
''' Shows five byte-sized values read through the inherited Map as a monitor page. ParamActive
''' registers five LOCAL map slots with their addresses and sizes, then calls the base activation.
''' ParamUpdate reads the same slots back by number when the LOCAL map is valid. It colours one
''' label per bit of the first two bytes and bit 0 of the fifth, and shows slots 3 and 4 as decimal
''' text. Slot numbers used in ParamUpdate must match those registered in ParamActive.
''' </summary>
Public Class ParamMonitorAsicPeripheri
    Inherits C_ParamPage

    Private m_i_SR As Integer
    Private m_i_ISR As Integer
    Private m_i_CEC As Integer
    Private m_i_PCEC As Integer
    Private m_i_RODinS As Integer

    Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        InitializeComponent()

        VisibleAbUserLevel = 2
        Me.ImageIndex = 4
    End Sub

    Public Overrides Sub ParamActive()
        ' The maximum index 5 matches the slots 1 to 5 registered below.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 5)

        ' SR
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 61451, C_NBMap.E_ObjSize.ND_BYTE)

        ' ISR
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 61448, C_NBMap.E_ObjSize.ND_BYTE)

        ' CEC PCEC
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 50176, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 50177, C_NBMap.E_ObjSize.ND_BYTE)

        ' ODinS
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, 0, C_NBMap.E_ObjSize.ND_BYTE)

        MyBase.ParamActive()
    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        ' When the map is not valid, the bit labels keep their previous colours and only the two
        ' counters change to "--".
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            m_i_SR = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_i_ISR = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_i_CEC = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            m_i_PCEC = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            m_i_RODinS = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)

            DecideFontColor(m_i_SR, 0, LB_SRbit0)
            DecideFontColor(m_i_SR, 1, LB_SRbit1)
            DecideFontColor(m_i_SR, 2, LB_SRbit2)
            DecideFontColor(m_i_SR, 3, LB_SRbit3)
            DecideFontColor(m_i_SR, 4, LB_SRbit4)
            DecideFontColor(m_i_SR, 5, LB_SRbit5)
            DecideFontColor(m_i_SR, 6, LB_SRbit6)
            DecideFontColor(m_i_SR, 7, LB_SRbit7)

            DecideFontColor(m_i_ISR, 0, LB_ISRbit0)
            DecideFontColor(m_i_ISR, 1, LB_ISRbit1)
            DecideFontColor(m_i_ISR, 2, LB_ISRbit2)
            DecideFontColor(m_i_ISR, 3, LB_ISRbit3)
            DecideFontColor(m_i_ISR, 4, LB_ISRbit4)
            DecideFontColor(m_i_ISR, 5, LB_ISRbit5)
            DecideFontColor(m_i_ISR, 6, LB_ISRbit6)
            DecideFontColor(m_i_ISR, 7, LB_ISRbit7)

            ' Only bit 0 of the fifth value is displayed.
            DecideFontColor(m_i_RODinS, 0, LB_SerbusSpike)

            LB_CEC.Text = m_i_CEC.ToString("0")
            LB_PCEC.Text = m_i_PCEC.ToString("0")
        Else
            LB_CEC.Text = "--"
            LB_PCEC.Text = "--"
        End If

        ' The result is True on both branches.
        Return True
    End Function

    Private Sub DecideFontColor(ByVal iVal As Integer, ByVal iBit As Integer, ByRef cControl As Control)
        ' Math.Pow returns a Double, so it is converted to an Integer mask. For example, iBit 3
        ' gives 8, and iVal 10 And 8 = 8, so the label turns red.
        Dim iValMask As Integer = CType(Math.Pow(2, iBit), Integer)

        If (iVal And iValMask) = 0 Then
            cControl.ForeColor = Control.DefaultForeColor
        Else
            cControl.ForeColor = Color.Red
        End If
    End Sub

End Class
