' A parameter page that shows general drive data read from device memory: device type, rated
' voltage and current, serial number, operating hours, RAM size, CAN bus flag, H8 and ASIC
' versions and three feature flags. ParamActive registers 21 memory objects under the map's LOCAL
' index, and ParamUpdate reads them back by slot number into the value labels once the map reports
' that index as valid. Copy turns the current label texts into tab-separated text on the
' clipboard, so it shows whatever the last ParamUpdate left there. FormatHTML does not use the
' labels' values or the page map; it reads a subset of the same addresses from a C_ND30MemoryMap
' it is given.
#Region " Imports "

Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.IO

#End Region

Public Class ParamGeneralInfo
    Inherits ND30Cfg.C_ParamPage

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        ' The dictionary and map go to the base page first, so the Dic and Map members used by the
        ' methods below are in place before the designer builds the controls.
        MyBase.New(d, m)

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()
        Me.ImageIndex = 6
        'Fügen Sie die benötigten Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
    End Sub

#Region "Function"

#Region "Überschriebene Funktionen"

    Public Overrides Sub ParamActive()
        ' The maximum index is set to 21 before slots 1 to 21 are registered, and ParamUpdate
        ' reads back by these slot numbers, so reordering a line here means changing the matching
        ' getData index there.
        Map.setMaxIndex(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 21)
        ' Slot 1 is the parameter value whose shifted value selects the device type, voltage and
        ' current, and whose bits 4 and 2 select the RAM and CAN bus display; slots 2 to 4 are the
        ' three serial number bytes.
        Map.setObj(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 1, &HFE8B, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 2, &HFE84, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 3, &HFE85, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 4, &HFE86, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 5, &HFE92, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 6, &HFE96, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 7, &HFE94, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 8, &HFE97, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 9, &H110, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 10, &H111, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 11, &H112, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 12, &H113, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 13, &H1, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 14, &HFFB3, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 15, &HC0EF, C_NBMap.E_ObjSize.ND_BYTE)
        ' Slot 16 is the only object registered as ND_XWORD; ParamUpdate compares its value with 2
        ' for the EXE function flag.
        Map.setObj(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 16, &H400, C_NBMap.E_ObjSize.ND_XWORD)
        Map.setObj(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 17, &H118, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 18, &HC02C, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 19, &HC030, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 20, &HC02E, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 21, &HC031, C_NBMap.E_ObjSize.ND_BYTE)
        ' The base activation runs only after every object is registered.
        MyBase.ParamActive()
    End Sub

    ''' <summary>
    ''' Returns the NeedNoReset value from before the call and then sets it to True, so after it is
    ''' cleared elsewhere exactly one following call returns False.
    ''' </summary>
    Public Overrides Function ParamUpdate() As Boolean
        Dim LT_BS_aktiv As Integer
        Dim LT_BS_passiv As Integer
        Dim MB_NeedNoReset As Boolean
        Dim LC_Strom As String
        Dim LL_DebugMode As Boolean
        Dim LT_Ascii0 As Integer
        Dim LT_Ascii1 As Integer
        Dim LT_Ascii2 As Integer
        Dim LT_Ascii3 As Integer
        Dim LT_ASIC_Nr As Integer
        Dim LT_ASIC_Ver As Integer
        Dim LL_Positionierfunktion As Boolean
        Dim LT_EXE_Funktion As Integer
        Dim LL_EXE_Funktion As Boolean
        Dim LT_GS_Par As Integer
        Dim LT_Betriebsjahre As Integer
        Dim LT_Betriebstage As Integer
        Dim LL_GTab As Boolean

        If Map.isValid(CType(C_NBMap.E_MainIndex.LOCAL, Byte)) Then
            LT_GS_Par = Map.getData(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 1)
            ' Slot 15 is read early because its bits 128 and 64 drive the table and positioning
            ' flags further down, before the variable is reused for slot 16.
            LT_EXE_Funktion = Map.getData(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 15)

            ' GS_Typ aus GS_param  bit 8-11
            LB_Typ.Text = Dic.Bezeichnung(Dic.My_SHLR(LT_GS_Par, 4))
            ' Stromstärke und Spannung aus GS_Typ
            LC_Strom = Dic.Nennspannung(Dic.My_SHLR(LT_GS_Par, 4)).ToString()
            ' The same shifted value from My_SHLR indexes Bezeichnung, Nennspannung and Nennstrom,
            ' so type, voltage and current always come from one entry.
            LB_Nennspannung.Text = LC_Strom.ToString() & " VAC"
            LC_Strom = Dic.Nennstrom(Dic.My_SHLR(LT_GS_Par, 4)).ToString()
            LB_Nennstrom.Text = LC_Strom.ToString() & " A"
            LB_Plus_24V.Text = "+ 24 VDC"
            ' Seriennummer  
            LT_Ascii0 = Map.getData(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 2)
            LT_Ascii1 = Map.getData(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 3)
            LT_Ascii2 = Map.getData(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 4)
            ' Slots 2, 3 and 4 are each passed through Int2Hex with a width argument of 8 and
            ' concatenated in that order.
            LB_Seriennummer.Text = Dic.Int2Hex(8, LT_Ascii0) & Dic.Int2Hex(8, LT_Ascii1) & Dic.Int2Hex(8, LT_Ascii2)
            ' Betriebsstundenanzeige nur bei kleineren H8-Versionen
            If Map.getData(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 17) < 2096 Then
                ' Betriebstunden Aktiv
                LT_BS_aktiv = Map.getData(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 5)
                ' When slot 17 is below 2096, slots 5 to 8 give both hour displays; for example
                ' 1234 and 56 in slots 5 and 6 give "1234h 56m".
                LT_Betriebstage = Map.getData(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 6)
                LB_BS_aktiv.Text = LT_BS_aktiv.ToString() & "h " + LT_Betriebstage.ToString() & "m"
                ' Betriebstunden Passiv
                LT_BS_passiv = Map.getData(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 7)
                LT_Betriebsjahre = Map.getData(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 8)
                LB_BS_passiv.Text = LT_BS_passiv.ToString() & "h " + LT_Betriebsjahre.ToString() & "m"
            Else
                ' Otherwise the same text format comes from slots 18 to 21, which have the same
                ' word, byte, word, byte sizes as slots 5 to 8.
                LT_BS_aktiv = Map.getData(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 18)
                LT_Betriebstage = Map.getData(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 19)
                LB_BS_aktiv.Text = LT_BS_aktiv.ToString() & "h " + LT_Betriebstage.ToString() & "m"
                ' Betriebstunden Passiv
                LT_BS_passiv = Map.getData(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 20)
                LT_Betriebsjahre = Map.getData(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 21)
                LB_BS_passiv.Text = LT_BS_passiv.ToString() & "h " + LT_Betriebsjahre.ToString() & "m"
            End If
            ' RAM
            If (LT_GS_Par And 4) <> 0 Then
                ' A set bit of value 4 in slot 1 shows "8 k", a clear bit shows "128 k"; for
                ' example 0x06 shows "8 k" and 0x02 shows "128 k".
                LB_RAM.Text = "8 k"
            Else
                LB_RAM.Text = "128 k"
            End If
            ' CAN_BUS
            If (LT_GS_Par And 2) = 0 Then
                LL_DebugMode = False
            Else
                LL_DebugMode = True
            End If
            ' The bit of value 2 in slot 1 decides this flag; the named format "Yes/No" turns True
            ' into "Yes" and False into "No".
            LB_CanBus.Text = Format(LL_DebugMode, "Yes/No")
            ' H8-Version
            LT_Ascii0 = Map.getData(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 9)
            LT_Ascii1 = Map.getData(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 10)
            LT_Ascii2 = Map.getData(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 11)
            LT_Ascii3 = Map.getData(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 12)
            ' Slots 9 to 12 each hold one character code, and ChrW joins them into a
            ' four-character version string.
            LB_H8Version.Text = ChrW(LT_Ascii0) & ChrW(LT_Ascii1) & ChrW(LT_Ascii2) & ChrW(LT_Ascii3)
            ' ASIC_Nr davon 310 (Fix); ASIC Version
            LT_ASIC_Nr = Map.getData(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 13)
            LT_ASIC_Ver = Map.getData(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 14)
            ' The first ASIC text is "310" followed by the whole value of slot 13, so 5 gives
            ' "3105".
            LB_ASIC_1.Text = "310" & LT_ASIC_Nr.ToString("0")
            ' Only the low four bits of slot 14 are used, so 35 (0x23) gives 35 And 15 = 3 and the
            ' text "3203".
            LB_ASIC_2.Text = "320" & (LT_ASIC_Ver And 15).ToString("0")
            'GT_Tab selected Y/N
            If (LT_EXE_Funktion And 128) <> 0 Then
                ' Bit 128 of slot 15 sets the table flag and bit 64 sets the positioning flag,
                ' independently of each other.
                LL_GTab = True
            Else
                LL_GTab = False
            End If
            LB_Tabelle.Text = Format(LL_GTab, "Yes/No")
            'Positionierfunktion selected Y/N
            If (LT_EXE_Funktion And 64) <> 0 Then
                LL_Positionierfunktion = True
            Else
                LL_Positionierfunktion = False
            End If
            LB_Positionier.Text = Format(LL_Positionierfunktion, "yes/No")
            ' EXE_Function Y/N
            LT_EXE_Funktion = Map.getData(CType(C_NBMap.E_MainIndex.LOCAL, Byte), 16)
            ' Only a value of exactly 2 in slot 16 counts as enabled; any other value shows the
            ' "no" text.
            If (LT_EXE_Funktion = 2) Then
                LL_EXE_Funktion = True
            Else
                LL_EXE_Funktion = False
            End If
            LB_EXE_Funktion.Text = Format(LL_EXE_Funktion, "yes/no")
        Else
            ' With no valid data, every label with a Fixed3D border, which marks the value labels
            ' as opposed to the captions, shows "--".
            For Each LB_Temp As Label In Controls
                If (LB_Temp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D) Then
                    LB_Temp.Text = "--"
                End If
            Next
        End If

        MB_NeedNoReset = NeedNoReset
        NeedNoReset = True

        Return MB_NeedNoReset
    End Function

    Public Overrides Function Copy() As Boolean
        Dim DataObject As New System.Windows.Forms.DataObject
        Dim strData As String

        'die Daten in die Clipboard übertragen
        strData = ExportDataToString()
        ' The text is stored with auto-conversion enabled, so clipboard readers can also ask for
        ' related text formats.
        DataObject.SetData(DataFormats.Text, True, strData)
        ' The single-argument SetDataObject does not keep the data on the clipboard after the
        ' application exits.
        Clipboard.SetDataObject(DataObject)

        ' Always reports success; exceptions from the clipboard call are not caught here.
        Return True
    End Function

    ''' <summary>
    ''' Builds a header block followed by one line per item, each a caption label's text, a tab and
    ''' the value labels' texts, with every line ended by CRLF.
    ''' </summary>
    Private Function ExportDataToString() As String
        Dim strData As String
        Dim strTab As String
        Dim strReturn As String

        strData = String.Empty
        strTab = vbTab
        strReturn = vbCrLf

        strData = "Evteza GmbH (c)" & strReturn
        ' Date and time are those of the local machine at export, not of the reading from the
        ' device.
        strData &= "Recorded on:  " & Today.ToLongDateString & "  " & TimeString & strReturn
        strData &= "Page Name :    " & Me.PageNameForRec & strReturn
        strData &= strReturn
        strData &= "Drive Info :" & strReturn
        strData &= LB_LGeraettyp.Text & strTab & LB_Typ.Text & strReturn
        strData &= LB_LSeriennummer.Text & strTab & "* " & LB_Seriennummer.Text & strReturn
        strData &= LB_LNennspannung.Text & strTab & LB_Nennspannung.Text & strTab & LB_Plus_24V.Text & strReturn
        strData &= LB_LGeraetnenstrom.Text & strTab & "* " & LB_Nennstrom.Text & strReturn
        strData &= LB_LH8Softwarever.Text & strTab & "* " & LB_H8Version.Text & strReturn
        strData &= LB_Lasicversionen.Text & strTab & "* " & LB_ASIC_1.Text & strTab & "* " & LB_ASIC_2.Text & strReturn
        ' Both operating hour values share one line, marked with the " (Aktiv)" and " (Passiv)"
        ' suffixes.
        strData &= LB_LBetriebstunden.Text & strTab & LB_BS_aktiv.Text & " (Aktiv)" & strTab & LB_BS_passiv.Text & " (Passiv)" & strReturn

        strData &= LB_LRAM.Text & strTab & LB_RAM.Text & strReturn
        strData &= LB_LPositioniersteurung.Text & strTab & LB_Positionier.Text & strReturn
        strData &= LB_LTabelleninterpolation.Text & strTab & LB_Tabelle.Text & strReturn
        strData &= LB_LExeFunktion.Text & strTab & LB_EXE_Funktion.Text & strReturn
        strData &= LB_LCanBus.Text & strTab & LB_CanBus.Text & strReturn

        Return strData
    End Function

    ''' <summary>
    ''' Reads from the memory map passed in rather than from the page map, so it works without
    ''' ParamUpdate having run; only the caption labels are taken from the form.
    ''' </summary>
    Public Overrides Function FormatHTML(ByRef rFile As StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean
        Dim LT_Ascii0 As Integer
        Dim LT_Ascii1 As Integer
        Dim LT_Ascii2 As Integer
        Dim LT_Ascii3 As Integer
        Dim LC_String As System.String
        Dim LT_SNR_H As Integer
        Dim LT_SNR_L As Integer
        Dim LT_SNR_MID As Integer
        Dim LC_Strom As String
        Dim LT_Gs_Param As Integer
        Dim L_StromSpannung As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(&HFE8B, C_NBMap.E_ObjSize.ND_BYTE)
        ' The serial number word is split with ByteNofInteger, index 1 first and then index 0, and
        ' the third byte is read on its own from the following address.
        Dim L_SNR As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(&HFE84, C_NBMap.E_ObjSize.ND_WORD)
        Dim L_SNR_L As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(&HFE86, C_NBMap.E_ObjSize.ND_BYTE)
        Dim L_H8Vnumber As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(&H110, C_NBMap.E_ObjSize.ND_WORD)
        Dim L_H8VDatum As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(&H112, C_NBMap.E_ObjSize.ND_WORD)

        ' The page title becomes an h3 heading, and each item below is written as a paragraph of
        ' caption, " : " and value.
        rFile.WriteLine("<h3>" & getTitle() & "</h3>")

        LT_Gs_Param = L_StromSpannung.iContent
        ' GS_Typ aus GS_param  bit 8-11
        LC_String = Dic.Bezeichnung(Dic.My_SHLR(LT_Gs_Param, 4))
        rFile.WriteLine("<p>" & LB_LGeraettyp.Text & " : " & LC_String & " </p>")
        ' Stromstärke und Spannung aus GS_Typ
        LC_Strom = Dic.Nennspannung(Dic.My_SHLR(LT_Gs_Param, 4)).ToString()
        ' Voltage and the fixed "+24VDC" are joined into one value here, while the screen shows
        ' them in two labels.
        LC_String = LC_Strom.ToString() & " VAC +24VDC"
        rFile.WriteLine("<p>" & LB_LNennspannung.Text & " : " & LC_String & " </p>")
        LC_Strom = Dic.Nennstrom(Dic.My_SHLR(LT_Gs_Param, 4)).ToString()
        LC_String = LC_Strom.ToString() & " A"
        rFile.WriteLine("<p>" & LB_LGeraetnenstrom.Text & " : " & LC_String & " </p>")
        ' Seriennummer  
        LT_SNR_H = Dic.ByteNofInteger(L_SNR.iContent, 1)
        LT_SNR_MID = Dic.ByteNofInteger(L_SNR.iContent, 0)
        LT_SNR_L = L_SNR_L.iContent
        LC_String = Dic.Int2Hex(8, LT_SNR_H) & Dic.Int2Hex(8, LT_SNR_MID) & Dic.Int2Hex(8, LT_SNR_L)
        rFile.WriteLine("<p>" & LB_LSeriennummer.Text & " : " & LC_String & " </p>")

        ' H8-Version
        LT_Ascii0 = Dic.ByteNofInteger(L_H8Vnumber.iContent, 1)
        LT_Ascii1 = Dic.ByteNofInteger(L_H8Vnumber.iContent, 0)
        LT_Ascii2 = Dic.ByteNofInteger(L_H8VDatum.iContent, 1)
        ' The fourth character takes the low byte directly with And 255 instead of going through
        ' ByteNofInteger.
        LT_Ascii3 = (L_H8VDatum.iContent And 255)
        LC_String = ChrW(LT_Ascii0) & ChrW(LT_Ascii1) & ChrW(LT_Ascii2) & ChrW(LT_Ascii3)
        rFile.WriteLine("<p>" & LB_LH8Softwarever.Text & " : " & LC_String & " </p>")

        ' RAM
        If (LT_Gs_Param And 4) <> 0 Then
            rFile.WriteLine("<p>" & LB_LRAM.Text & " :  8 k</p>")
        Else
            rFile.WriteLine("<p>" & LB_LRAM.Text & " :  128 k</p>")
        End If

        ' An empty paragraph ends the section, and the function always returns True.
        rFile.WriteLine("<p></p>")

        Return True
    End Function
#End Region

#End Region

End Class
