''' <summary>
''' Shows and drives a start/stop sequence for the resolver adjustment on a parameter page.
''' ParamActive registers eleven local map entries, and ParamUpdate copies them into the m_ fields
''' and refreshes the angle and current labels. Clicking the checkbox runs StartResolverAdjustment
''' or StopResolverAdjustment. Start saves Phi-Polradindex, nKp and the &amp;H80 bit of the
''' SW-Version entry into the backup fields before overwriting them. Stop writes those saved values
''' back, so the two must be called in that order to restore the earlier settings.
''' </summary>
Public Class ParamTestEndatJustage
    Inherits C_ParamPage
    ' Visualisierung Resolvergeber-Einstellung
    '==============================================================================================
    ' Globale Variablen
    '==============================================================================================
    ' Aktuelle Parameter puffern
    Dim m_iI2T As Int32         '65326 L: I2t
    Dim m_iSollwert As Int32    '65120 L: Sollwert
    Dim m_iFrgmSoll As Int32    '65212 L: Freigabe Sollwert
    Dim m_iPhiPO As Int32       '65264 L: Phi-Polradindex
    Dim m_iHwVersion As Int32   '65163 L: HW-Version(High-Teil)
    Dim m_iLageIst As Int32     '65148 L: Lage-Istwert
    Dim m_iPole As Int32        '65271 L: Polanzahl
    Dim m_idLage As Int32       '65236 L: dLage-Istwert
    Dim m_nKp As Int32          '65330 L: nKp
    Dim m_iSwVersion As Int32   '65341 L: SW-Version
    ' Alten Parameter puffern
    Dim m_iBackupPhiPO As Int32
    Dim m_iBackupnKp As Int32
    Dim m_bBackupReversieren As Boolean
    '==============================================================================================
    ' Methoden
    '==============================================================================================
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        ' The dictionary and map are handed to the base page, which the later Dic and Map calls
        ' use.
        MyBase.New(d, m)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Usermode setzen
        VisibleAbUserLevel = E_USERMODE.PRF
    End Sub
    '----------------------------------------------------------------------------------------------
    'ParamActive
    '----------------------------------------------------------------------------------------------
    Public Overrides Sub ParamActive()
        ' Index table
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 11)        ' Index table
        ' The index passed to setObj is the slot that getData, setData and the bit helpers below
        ' use. Slot 4 is registered but only ever written, never copied into a field.
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 65326, C_NBMap.E_ObjSize.ND_BYTE) 'L: I2t
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65120, C_NBMap.E_ObjSize.ND_WORD) 'L: Sollwert
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 65212, C_NBMap.E_ObjSize.ND_WORD) 'L: Freigabe Sollwert
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 6, C_NBMap.E_ObjSize.ND_BYTE)     'L: Wert-Pio-LS
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, 65264, C_NBMap.E_ObjSize.ND_WORD) 'L: Phi-Polradindex
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, 65163, C_NBMap.E_ObjSize.ND_BYTE) 'L: HW-Version(High-Teil)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, 65148, C_NBMap.E_ObjSize.ND_WORD) 'L: Lage-Istwert
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 8, 65271, C_NBMap.E_ObjSize.ND_BYTE) 'L: Polanzahl
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 9, 65236, C_NBMap.E_ObjSize.ND_WORD) 'L: dLage-Istwert
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 10, 65330, C_NBMap.E_ObjSize.ND_BYTE) 'L: nKp
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 11, 65341, C_NBMap.E_ObjSize.ND_FLAG) 'L: SW-Version
        ' The base activation runs only after all eleven slots are registered.
        MyBase.ParamActive()
    End Sub
    '----------------------------------------------------------------------------------------------
    'ParamUpdate
    '----------------------------------------------------------------------------------------------
    Public Overrides Function ParamUpdate() As Boolean
        ' If the map is not valid, the m_ fields keep their last values.
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            'Parameter übernehmen
            m_iI2T = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iSollwert = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iFrgmSoll = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            m_iPhiPO = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)
            ' The raw byte from slot 6 goes through Dic.My_SHLR with 4 before it is kept as the
            ' hardware version for the current factor.
            m_iHwVersion = Dic.My_SHLR(Map.getData(C_NBMap.E_MainIndex.LOCAL, 6), 4)
            m_iLageIst = Map.getData(C_NBMap.E_MainIndex.LOCAL, 7)
            m_iPole = Map.getData(C_NBMap.E_MainIndex.LOCAL, 8)
            m_idLage = Map.getData(C_NBMap.E_MainIndex.LOCAL, 9)
            m_nKp = Map.getData(C_NBMap.E_MainIndex.LOCAL, 10)
            m_iSwVersion = Map.getData(C_NBMap.E_MainIndex.LOCAL, 11)
            'Anlage anzeigen
            LB_Winkel.Text = Dic.Int2Degree(16, m_iLageIst) & " °"

            ' For example, a setpoint of 512 gives 512 × factor / 256 = 2 × factor, shown with one
            ' decimal place.
            LB_AmpEff.Text = (CDbl(m_iSollwert) * Dic.Effektivstromfaktor(m_iHwVersion) / 256).ToString("0.0") & " Aeff"
        Else
            ' Parameter nicht vorhanden
            LB_Winkel.Text = "--"
            LB_AmpEff.Text = "--"
        End If
        ' Checkbox
        If CB_StartStop.Checked Then
            CB_StartStop.Text = "Stop"
        Else
            CB_StartStop.Text = "Start"
        End If
        ' Returns True even when the map is invalid and the labels show "--".
        Return True
    End Function
    '----------------------------------------------------------------------------------------------
    'StartResolverAdjustment
    '----------------------------------------------------------------------------------------------
    Private Sub StartResolverAdjustment()
        ' With no valid map nothing is written, and the checkbox is cleared again so it does not
        ' show a running state.
        If Not Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            CB_StartStop.Checked = False
            Return
        End If
        ' Refreshing first makes the backups below hold current device values rather than whatever
        ' the last display update read.
        ParamUpdate()
        ' Backup
        m_iBackupPhiPO = m_iPhiPO
        m_iBackupnKp = m_nKp
        ' This bit is saved here because slot 11's &H80 bit is cleared further down, and Stop
        ' needs the earlier state.
        m_bBackupReversieren = Not ((m_iSwVersion And &H80) = 0)
        ' Sollwert einstellen (2% Nennstrom)
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, (m_iI2T And (Not &H80)) * 256 \ 2)
        ' Freigabe
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, 65120) ' Beide Halbwellen
        'VZ mit "Nullen"
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 10, 0)
        ' Abschaltung Winkelkorrektur
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, &H40 + m_iPole \ 2) 'Wert-PIO-LS
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, 0) 'Phi-Polradindex
        ' Reversieren rück setzen
        Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 11, &H80)
        ' Bremsen aus
        Dim ll_temp As Int32 = Map.getData(C_NBMap.E_MainIndex.GLOBAL, 3)
        ' Read-modify-write clears only bits &H81 of global slot 3 and leaves the other bits as
        ' they were.
        Map.setData(C_NBMap.E_MainIndex.GLOBAL, 3, ll_temp And (Not (&H81)))
    End Sub
    '----------------------------------------------------------------------------------------------
    'StopResolverAdjustment
    '----------------------------------------------------------------------------------------------
    Private Sub StopResolverAdjustment()
        ' Bremsen an
        Dim ll_temp As Int32 = Map.getData(C_NBMap.E_MainIndex.GLOBAL, 3)
        ' Sets bits &H81 of global slot 3 again, keeping the other bits, before the local settings
        ' are restored.
        Map.setData(C_NBMap.E_MainIndex.GLOBAL, 3, ll_temp Or &H81)

        ' Alte Einstellungen wieder einsetzen
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, m_iBackupPhiPO)
        ' These backups hold what the last Start captured. If Start never ran, they are still 0.
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 10, m_iBackupnKp)
        ' Sollwert auf 0
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, 0)
        ' Freigabe auf 0
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, 65118) ' Beide Halbwellen
        ' Winkelkorrektur wieder reaktivieren
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, &HC0 + m_iPole \ 2) 'Wert-PIO-LS
        'Reversieren wieder setzen
        If m_bBackupReversieren Then
            ' The bit is restored from the saved flag, so it ends up as it was before Start
            ' cleared it.
            Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 11, &H80)
        Else
            Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 11, &H80)
        End If
    End Sub
    '----------------------------------------------------------------------------------------------
    'CB_StartStop_Click
    '----------------------------------------------------------------------------------------------
    Private Sub CB_StartStop_Click(ByVal sender As Object, _
                                   ByVal e As System.EventArgs) _
                                   Handles CB_StartStop.Click
        ' Clicks are ignored while the page is not active. Checked has already been toggled by the
        ' click, so it tells which sequence to run.
        If PageActiveFlag Then
            If CB_StartStop.Checked Then
                StartResolverAdjustment()
            Else
                StopResolverAdjustment()
            End If
        End If
    End Sub
End Class
