''' <summary>
''' Shows a read-only info page about a loaded program. ParamActive registers ten local map objects:
''' four file ID words, a version word, four packed parameter words and a hardware byte. It then
''' calls the base, which starts an update. ParamUpdate reads those objects into fields and unpacks
''' the packed bytes. IsCorrectProgInRam then compares the ID fields with fixed values to decide
''' whether the labels show scaled values, stay blank or show "--".
''' </summary>
Public Class ParamSoftwareLimitSpeedInfo

    Inherits C_ParamPage

    ''' <summary>
    ''' IsCorrectProgInRam reads these four ID words, so ParamUpdate must assign them before it
    ''' calls that check.
    ''' </summary>
    Private m_iFileID1 As Integer
    Private m_iFileID2 As Integer
    Private m_iFileID3 As Integer
    Private m_iFileID4 As Integer
    ''' <summary>
    ''' Byte 1 is shown before the point and byte 0 after it, each with format "0". Bytes 2 and 3
    ''' therefore display as "2.3", not "2.03".
    ''' </summary>
    Private m_iVersion As Integer
    ''' <summary>
    ''' Each gain is one byte, 0 to 255, and is shown as 100 * value / 256 with one decimal. For
    ''' example, 128 displays as 50.0.
    ''' </summary>
    Private m_iIKp230V As Integer
    Private m_iIKi230V As Integer
    Private m_iIKp24V As Integer
    Private m_iIKi24V As Integer
    Private m_iEMK230V As Integer
    Private m_iEMK24V As Integer
    ''' <summary>
    ''' Comes from byte 1 of object 9, the same word whose bit 0 gives m_bState24V.
    ''' </summary>
    Private m_iUZKmax24V As Integer    'Parameter für 24 V aktivieren ?
    Private m_bState24V As Boolean
    ''' <summary>
    ''' Object 10 shifted by My_SHLR(…, 4). The result selects the factors returned by EMKFaktor and
    ''' Spannungsfaktor.
    ''' </summary>
    Private m_iHwVersion As Integer    'Möglichkeit 3: Über die Gerätehardware

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        '
        ' Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        '
        InitializeComponent()
        '
        MyBase.ImageIndex = 4
    End Sub

    ''' <summary>
    ''' The ten setObj calls fill local indices 1 to 10. setMaxIndex must stay equal to the highest
    ''' index used here and read in ParamUpdate.
    ''' </summary>
    Public Overrides Sub ParamActive()
        '
        ' '******************************************************************************************
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 10)
        '' Dateiname
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &H2006, C_NBMap.E_ObjSize.ND_XWORD)      '8198 FileID Index1
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &H2007, C_NBMap.E_ObjSize.ND_XWORD)      '8199 FileID Index2
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &H2008, C_NBMap.E_ObjSize.ND_XWORD)      '8200 FileID Index3
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &H2009, C_NBMap.E_ObjSize.ND_XWORD)      '8201 FileID Index4
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, &H200A, C_NBMap.E_ObjSize.ND_XWORD)      '8202 FileVersion
        '' Info
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, &H2010, C_NBMap.E_ObjSize.ND_XWORD)      '8208 Faktor Regelvariable
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, &H2011, C_NBMap.E_ObjSize.ND_XWORD)      '8209 Faktor Regelvariable
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 8, &H2012, C_NBMap.E_ObjSize.ND_XWORD)      '8210 EMK
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 9, &H2013, C_NBMap.E_ObjSize.ND_XWORD)      '8211 Spannungsdetektion 2.03

        ' This is the only byte-sized object. All the others are words.
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 10, &HFE8B, C_NBMap.E_ObjSize.ND_BYTE)      '65163 HW-Id (aktuelle HW mit Regen)
        '
        '' '******************************************************************************************
        ' Über die Grundfunktion soll ein automatischer Update angeschoben werden.
        MyBase.ParamActive()
    End Sub

    ''' <summary>
    ''' Has three display states. If the map is invalid, the groups stay enabled and show "--". If
    ''' the ID words do not match, the groups are disabled and blanked. If they match, scaled values
    ''' are shown. The function returns True in every case.
    ''' </summary>
    Public Overrides Function ParamUpdate() As Boolean

        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            '
            m_iFileID1 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iFileID2 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iFileID3 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            m_iFileID4 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            m_iVersion = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)
            m_iIKp230V = Dic.ByteNofInteger(Map.getData(C_NBMap.E_MainIndex.LOCAL, 6), 1)
            m_iIKi230V = Dic.ByteNofInteger(Map.getData(C_NBMap.E_MainIndex.LOCAL, 6), 0)
            m_iIKp24V = Dic.ByteNofInteger(Map.getData(C_NBMap.E_MainIndex.LOCAL, 7), 1)
            m_iIKi24V = Dic.ByteNofInteger(Map.getData(C_NBMap.E_MainIndex.LOCAL, 7), 0)
            m_iEMK230V = Dic.ByteNofInteger(Map.getData(C_NBMap.E_MainIndex.LOCAL, 8), 1)
            m_iEMK24V = Dic.ByteNofInteger(Map.getData(C_NBMap.E_MainIndex.LOCAL, 8), 0)
            m_iUZKmax24V = Dic.ByteNofInteger(Map.getData(C_NBMap.E_MainIndex.LOCAL, 9), 1)
            ' Only bit 0 of object 9 is tested, so an odd word means the 24 V state.
            m_bState24V = (Map.getData(C_NBMap.E_MainIndex.LOCAL, 9) And &H1) <> 0
            'Möglichkeit 3: Über die Gerätehardware
            m_iHwVersion = Dic.My_SHLR(Map.getData(C_NBMap.E_MainIndex.LOCAL, 10), 4)

            ' This check uses the ID fields assigned just above, so it must follow those reads.
            If (IsCorrectProgInRam()) Then
                GB_InfoMonitor.Enabled = (True)
                GB_Parameters.Enabled = (True)

                LB_Version.Text = (Dic.ByteNofInteger(m_iVersion, 1).ToString("0") + "." + _
                Dic.ByteNofInteger(m_iVersion, 0).ToString("0"))

                ' Image index 1 marks the active supply, and exactly one of the two labels gets
                ' it.
                If (m_bState24V) Then
                    LB_24V.ImageIndex = (1)
                    LB_230V.ImageIndex = (0)
                Else
                    LB_24V.ImageIndex = (0)
                    LB_230V.ImageIndex = (1)
                End If

                LB_iKp230V.Text = ((100 * m_iIKp230V / 256).ToString("0.0"))
                LB_iKi230V.Text = ((100 * m_iIKi230V / 256).ToString("0.0"))
                LB_iKp24V.Text = ((100 * m_iIKp24V / 256).ToString("0.0"))
                LB_iKi24V.Text = ((100 * m_iIKi24V / 256).ToString("0.0"))
                ' The EMK bytes are scaled by a factor chosen by m_iHwVersion, so the same raw
                ' byte can display differently on different hardware.
                LB_EMK230V.Text = ((m_iEMK230V * Dic.EMKFaktor(m_iHwVersion)).ToString("0.0"))
                LB_EMK24V.Text = ((m_iEMK24V * Dic.EMKFaktor(m_iHwVersion)).ToString("0.0"))
                LB_UZKmax24V.Text = ((m_iUZKmax24V * Dic.Spannungsfaktor(m_iHwVersion)).ToString("0.0"))
            Else
                ' Wrong program: controls are disabled, text is cleared and both indicators are
                ' reset to image 0.
                GB_InfoMonitor.Enabled = (False)
                GB_Parameters.Enabled = (False)

                LB_Version.Text = (String.Empty)
                LB_EMK230V.Text = (String.Empty)
                LB_EMK24V.Text = (String.Empty)
                LB_iKi230V.Text = (String.Empty)
                LB_iKi24V.Text = (String.Empty)
                LB_iKp230V.Text = (String.Empty)
                LB_iKp24V.Text = (String.Empty)
                LB_UZKmax24V.Text = (String.Empty)
                LB_230V.ImageIndex = (0)
                LB_24V.ImageIndex = (0)
            End If
        Else
            ' Unlike the mismatch branch, the groups stay enabled here and show "--" placeholders.
            GB_InfoMonitor.Enabled = (True)
            GB_Parameters.Enabled = (True)

            LB_Version.Text = ("--")
            LB_EMK230V.Text = ("--")
            LB_EMK24V.Text = ("--")
            LB_iKi230V.Text = ("--")
            LB_iKi24V.Text = ("--")
            LB_iKp230V.Text = ("--")
            LB_iKp24V.Text = ("--")
            LB_UZKmax24V.Text = ("--")
            LB_230V.ImageIndex = (0)
            LB_24V.ImageIndex = (0)
        End If
        '
        Return True
        '
    End Function

    Private Function IsCorrectProgInRam() As Boolean
        ' Dim iID(4) gives five elements, 0 to 4. Index 0 stays unused so positions 1 to 4 match
        ' the four ID fields, and the length is 5 as IsItLIMITSPD requires.
        Dim iID(4) As Integer
        iID(1) = m_iFileID1
        iID(2) = m_iFileID2
        iID(3) = m_iFileID3
        iID(4) = m_iFileID4
        '********************************************************************************************'
        Return (IsItLIMITSPD(iID))
    End Function

    Private Function IsItLIMITSPD(ByVal iID() As Integer) As Boolean

        ' Methode prüft, ob das IDcode übereinstimmen
        If (iID.Length <> 5) Then Return False
        ' Together with the length check above, the four words are compared in order against fixed
        ' values. The first mismatch returns False, and True needs all four to match.
        If (iID(1) <> &H4C49) Then Return (False)
        If (iID(2) <> &H4D49) Then Return (False)
        If (iID(3) <> &H5453) Then Return (False)
        If (iID(4) <> &H5044) Then Return (False)
        '
        Return (True)
        '
    End Function

End Class
