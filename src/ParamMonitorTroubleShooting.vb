' Shows a troubleshooting monitor page that maps thirteen device registers into the LOCAL slots
' and, on each update, turns their bits into image indices and their values into text. ParamActive
' sets up slots 1 to 13 before the base activation runs. ParamUpdate evaluates only while the map
' reports LOCAL valid and shows dashes otherwise. The fields carry values between calls, notably
' the running speed average. An update can also re-point slot 12 to the address read from slot 11.
Partial Public Class ParamMonitorTroubleShooting
    Inherits C_ParamPage

    Public Sub New(ByRef d As ND30Cfg.C_Dictionary, ByRef m As ND30Cfg.C_NBMap)
        MyBase.New(d, m)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        ImageIndex = 4
    End Sub

    Private m_iHwVersion As Integer
    Private m_iStatus As Integer
    Private m_iFreigabe0 As Integer
    Private m_iNBControl As Integer
    Private m_iCANControl As Integer
    Private m_iSPSControl As Integer

    Private m_bGPIN3 As Boolean
    Private m_bGPIN5 As Boolean
    Private m_inist As Integer
    Private m_i_UZK As Integer
    Private m_iFrgSollwert As Integer
    Private m_iSollwert As Integer
    Private m_iFeedback As Integer
    ''' <summary>
    ''' Running average of the actual speed, kept across updates; it starts at 0, so it rises toward
    ''' the real speed over several updates.
    ''' </summary>
    Private m_dMeannist As Double

    ''' <summary>
    ''' Holds 0 or 1 from bit 7 of the feedback byte and is passed to SpeedDisplay as the speed
    ''' index.
    ''' </summary>
    Private m_iSpdIndex As Integer

    Public Overrides Sub ParamActive()

        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 13)

        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFE8B, C_NBMap.E_ObjSize.ND_BYTE)   ' IO Status Register
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFFF2, C_NBMap.E_ObjSize.ND_BYTE)   ' State Register
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFF3C, C_NBMap.E_ObjSize.ND_BYTE)   ' Betriebsfreigabe
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &HFF52, C_NBMap.E_ObjSize.ND_BYTE)   ' NetBouffer Control Word
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, &HFFF3, C_NBMap.E_ObjSize.ND_BYTE)   ' NetBouffer Control Word CAN
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, &HFFF4, C_NBMap.E_ObjSize.ND_BYTE)   ' NetBouffer Control Word SPS
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, &HFFBF, C_NBMap.E_ObjSize.ND_BYTE)   ' GP_IN 0..7 Ist
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 8, &HC405, C_NBMap.E_ObjSize.ND_BYTE)   ' GP_IN 8..15 Ist
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 9, &HFE68, C_NBMap.E_ObjSize.ND_WORD)   ' Istdrehzahl
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 10, &HF007, C_NBMap.E_ObjSize.ND_BYTE)  ' UZK
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 11, &HFEBE, C_NBMap.E_ObjSize.ND_WORD)  ' Frei-Sollwert
        ' This starting address for slot 12 can be replaced in ParamUpdate by the value read from
        ' slot 11.
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 12, &HFE60, C_NBMap.E_ObjSize.ND_WORD)  ' Sollwert
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 13, &HFF05, C_NBMap.E_ObjSize.ND_BYTE) ' Feedbackbyte

        MyBase.ParamActive()

    End Sub


    Public Overrides Function ParamUpdate() As Boolean

        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            ' Auswerten nur online
            m_iHwVersion = Dic.My_SHLR(Map.getData(C_NBMap.E_MainIndex.LOCAL, 1), 4)
            m_iStatus = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iFreigabe0 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            m_iNBControl = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            m_iCANControl = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)
            m_iSPSControl = Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)
            m_bGPIN3 = (Map.getData(C_NBMap.E_MainIndex.LOCAL, 7) And &H1) <> 0
            m_bGPIN5 = (Map.getData(C_NBMap.E_MainIndex.LOCAL, 8) And &H80) <> 0
            m_inist = Map.getData(C_NBMap.E_MainIndex.LOCAL, 9)
            m_i_UZK = Map.getData(C_NBMap.E_MainIndex.LOCAL, 10)
            m_iFrgSollwert = Map.getData(C_NBMap.E_MainIndex.LOCAL, 11)
            m_iSollwert = Map.getData(C_NBMap.E_MainIndex.LOCAL, 12)
            m_iFeedback = Map.getData(C_NBMap.E_MainIndex.LOCAL, 13)

            ' Bit 7 of the feedback byte selects speed index 1; a clear bit gives 0.
            If (m_iFeedback And &H80) <> 0 Then
                m_iSpdIndex = 1
            Else
                m_iSpdIndex = 0
            End If

            ' Exponential average with 5/6 weight on the old value: from 0, a steady reading of 60
            ' gives 10, then about 18.33, then about 25.28.
            m_dMeannist = (m_dMeannist * 5 + m_inist) / 6

            ' CInt(True) is -1 in VB, so Abs turns a set bit into image 1 and a clear bit into
            ' image 0; the same pattern serves each flag below.
            LB_WaitDisable.ImageIndex = System.Math.Abs(CInt((m_iStatus And &H10) <> 0))
            LB_ErrState.ImageIndex = System.Math.Abs(CInt((m_iStatus And &H20) <> 0))
            LB_LimitSw.ImageIndex = System.Math.Abs(CInt((m_iStatus And &H8) <> 0))

            LB_NBContDisable.ImageIndex = System.Math.Abs(CInt((m_iNBControl And &H1) <> 0))
            LB_CANContDisable.ImageIndex = System.Math.Abs(CInt((m_iCANControl And &H1) <> 0))
            LB_SPSContDisable.ImageIndex = System.Math.Abs(CInt((m_iSPSControl And &H1) <> 0))
            LB_HwDisabled.ImageIndex = System.Math.Abs(CInt(m_bGPIN5))

            LB_NBContStop.ImageIndex = System.Math.Abs(CInt((m_iNBControl And &H80) <> 0))
            LB_CANContStop.ImageIndex = System.Math.Abs(CInt((m_iCANControl And &H80) <> 0))
            LB_SPSContStop.ImageIndex = System.Math.Abs(CInt((m_iSPSControl And &H80) <> 0))
            LB_HwStop.ImageIndex = System.Math.Abs(CInt(m_bGPIN3))

            ' Voltage is the raw byte times the factor for this hardware version; a product under
            ' 10 shows warning image 1.
            LB_UZK.Text = (m_i_UZK * Dic.Spannungsfaktor(m_iHwVersion)).ToString("0.000")
            If m_i_UZK * Dic.Spannungsfaktor(m_iHwVersion) < 10 Then
                LB_Volt.ImageIndex = 1
            Else
                LB_Volt.ImageIndex = 0
            End If

            ' Hochlauf oder Reglersperre
            If ((m_dMeannist < 16) And ((m_iStatus And &H4) <> 0) And ((m_iStatus And &HF3) = 0)) Then
                ' Blocked is shown only when the averaged speed is below 16, status bit 2 is set,
                ' and every bit in mask &HF3 is clear, so bits 2 and 3 are not checked by the
                ' mask.
                LB_Blockiert.ImageIndex = 1
            Else
                LB_Blockiert.ImageIndex = 0
            End If

            ' Freisollwert auslesen und schreiben wenn veraendert

            If m_iFrgSollwert <> Map.getAddr(C_NBMap.E_MainIndex.LOCAL, 12) Then Map.setObj(C_NBMap.E_MainIndex.LOCAL, 12, m_iFrgSollwert, C_NBMap.E_ObjSize.ND_WORD)

            ' m_iSollwert was read before slot 12 was possibly re-pointed above, so a new address
            ' affects only the next update.
            LB_DesVal.Text = Dic.SpeedDisplay(m_iSollwert, m_iSpdIndex, 0L, True).ToString("0.000")

            ' A zero setpoint shows image 1.
            If m_iSollwert = 0 Then
                LB_rpm.ImageIndex = 1
            Else
                LB_rpm.ImageIndex = 0
            End If
        Else
            ' Offline
            LB_UZK.Text = "--"
            ' Offline, only the two texts are reset; the image indices keep their last values.
            LB_DesVal.Text = "--"
        End If

        ' Returns True on both the online and the offline path.
        Return True

    End Function

End Class
