''' <summary>
''' Drives a service-level resolver adjustment test through eleven locally mapped drive objects.
''' ParamActive lays out the local map, and ParamUpdate reads it back into the fields and shows the
''' current angle and the effective-current setpoint. The Start/Stop check box switches the test on
''' and off. Starting saves the Phi_P0 offset, the current-controller gain and the reversal bit,
''' writes test values and clears bits 1 and 128 of global entry 3. Stopping sets those bits again
''' and writes the saved values back, so the backup fields are the state carried from start to stop.
''' </summary>
Public Class ParamTestResolverJustage
    Inherits C_ParamPage

    Private m_iI2T As Integer
    Private m_iSollwert As Integer
    Private m_iFrgmSoll As Integer
    Private m_iPhiPO As Integer
    Private m_iHwVersion As Integer
    Private m_i_Phi As Integer
    Private m_iPole As Integer
    Private m_idLage As Integer
    Private m_nKp As Integer
    Private m_iSwVersion As Integer

    ''' <summary>
    ''' Captured by StartResolverAdjustment and written back by StopResolverAdjustment, so a stop
    ''' restores what the drive held before the test.
    ''' </summary>
    Private m_iBackupPhiPO As Integer
    Private m_iBackupnKp As Integer
    Private m_bBackupReversieren As Boolean

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        InitializeComponent()
        VisibleAbUserLevel = 1      'ab Servicelevel sichtbar
    End Sub

    Public Overrides Sub ParamActive()
        'NB Array neu aufsetzen
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 11)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFF2E, C_NBMap.E_ObjSize.ND_BYTE)  'I2T_A_Limit
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFE60, C_NBMap.E_ObjSize.ND_WORD)  'Sollwert vom Testbetrieb
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFEBC, C_NBMap.E_ObjSize.ND_WORD)  'Frequenzsollwert vom Testbetrieb
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 6, C_NBMap.E_ObjSize.ND_BYTE)       'Umrichterdiagnose
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, &HFEF0, C_NBMap.E_ObjSize.ND_WORD)  'Phi_P0
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, &HFE8B, C_NBMap.E_ObjSize.ND_BYTE)  'Hardwareversion Leistungsteil
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, &HFF88, C_NBMap.E_ObjSize.ND_WORD)  'Phi
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 8, &HFEF7, C_NBMap.E_ObjSize.ND_BYTE)  'Polpaare
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 9, &HFED4, C_NBMap.E_ObjSize.ND_WORD) 'Anwendervariable d-Lage
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 10, &HFF32, C_NBMap.E_ObjSize.ND_BYTE)  'P_Stromregler
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 11, &HFF3D, C_NBMap.E_ObjSize.ND_FLAG)  'Softwareversion
        MyBase.ParamActive()
    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        Dim dAnzeigewert As Double

        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            m_iI2T = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iSollwert = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iFrgmSoll = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            m_iPhiPO = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)
            ' The raw version value passes through My_SHLR, and the result is used only to select
            ' the factor for the current display below.
            m_iHwVersion = C_ParamPage.Dic.My_SHLR(Map.getData(C_NBMap.E_MainIndex.LOCAL, 6), 4)
            m_i_Phi = Map.getData(C_NBMap.E_MainIndex.LOCAL, 7)
            m_iPole = Map.getData(C_NBMap.E_MainIndex.LOCAL, 8)
            m_idLage = Map.getData(C_NBMap.E_MainIndex.LOCAL, 9)
            m_nKp = Map.getData(C_NBMap.E_MainIndex.LOCAL, 10)
            m_iSwVersion = Map.getData(C_NBMap.E_MainIndex.LOCAL, 11)

            LB_Winkel.Text = C_ParamPage.Dic.Int2Degree(16, m_i_Phi) & " °" 'Winkel aktuell
            ' The setpoint is scaled by the hardware-dependent factor and divided by 256; for
            ' example, a setpoint of 1280 with a factor of 2.0 displays 10.0 Aeff.
            dAnzeigewert = m_iSollwert * C_ParamPage.Dic.Effektivstromfaktor(m_iHwVersion) / 256
            LB_AmpEff.Text = dAnzeigewert.ToString("0.0") & " Aeff" 'Amplitude Sollwert

        Else
            LB_Winkel.Text = "--"
            LB_AmpEff.Text = "--"
        End If

        ' The caption names the action the next click performs and is refreshed on every update,
        ' whether or not the map is valid.
        If CB_StartStop.Checked() Then
            CB_StartStop.Text = "Stop"
        Else
            CB_StartStop.Text = "Start"
        End If

        Return True
    End Function

    Private Sub StartResolverAdjustment()
        ' With no valid data the box is unchecked and nothing is written, so no backup is taken
        ' from stale values.
        If Not Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            CB_StartStop.Checked = False
            Return
        End If
        ' Refreshes the fields first so the backups below hold the drive's current values.
        ParamUpdate()
        m_iBackupPhiPO = m_iPhiPO
        m_iBackupnKp = m_nKp
        m_bBackupReversieren = ((m_iSwVersion And &H80) <> 0)

        ' Bit 7 of the I2T limit is masked off, and the rest is moved into the high byte and
        ' halved; for example, &H8A gives 10 * 256 \ 2 = 1280.
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, ((m_iI2T And Not &H80) * &H100) \ 2)                  'Strom halbieren
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, &HFE60)                                               'Frequenz 0Hz
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 10, 0)                                                   'Regelung langsamer
        ' The pole value is divided with integer division, so 8 gives &H44 and 7 gives &H43.
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, &H40 + (m_iPole \ 2))                                 'Bereich jetzt Max öffnen!
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, 0)
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 9, 0)                                                    'Anwenderlage auf 0
        Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 11, &H80)                                           'Umschaltung vom Reversieren

        Dim iStartStop As Integer
        iStartStop = Map.getData(C_NBMap.E_MainIndex.GLOBAL, 3)
        '1 = Freigabe von Sollwert Testbetrieb
        Map.setData(C_NBMap.E_MainIndex.GLOBAL, 3, iStartStop And Not (128 + 1))
    End Sub

    Private Sub StopResolverAdjustment()
        Dim iStartStop As Integer
        iStartStop = Map.getData(C_NBMap.E_MainIndex.GLOBAL, 3)
        '1 = Freigabe von Sollwert Testbetrieb
        Map.setData(C_NBMap.E_MainIndex.GLOBAL, 3, iStartStop Or 128 + 1)

        Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, m_iBackupPhiPO)                                       'Alten Phi_P0 Wert zurückschreiben
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 10, m_iBackupnKp)                                        'Alten Kp Wert zurückschreiben
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, 0)                                                    'Soll 0 Strom
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, &HFE5E)                                               'Frequenz -2Hz
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, &HC0 + (m_iPole \ 2))                                 'Bereich jetzt schließen!
        ' The reversal bit returns to the state recorded at start, whether it was set or clear.
        If m_bBackupReversieren Then
            Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 11, &H80)
        Else
            Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 11, &H80)                                         'Umschaltung vom Reversieren
        End If
    End Sub

    Private Sub CB_StartStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_StartStop.Click
        ' Clicks while the page is inactive change only the check box, not the drive.
        If PageActiveFlag Then
            If CB_StartStop.Checked() Then
                StartResolverAdjustment()
            Else
                StopResolverAdjustment()
            End If
        End If
    End Sub

End Class
