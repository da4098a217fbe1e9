' Shows and edits one analog output of the device through four registers: a source register
' address, a signed offset byte, a signed scaling byte and a config byte. ParamActive must bind
' these registers to LOCAL map slots 1 to 4 before ParamUpdate reads them. ParamUpdate turns the
' raw bytes into percent for the track bars and labels, and the event handlers turn user edits
' back into raw values in the same slots. FormatHTML reads the same addresses from a memory map
' instead and writes them as an HTML report. The four m_i fields are shared: ParamUpdate and
' FormatHTML both overwrite them, and the checkbox handler edits the config field in place.
Option Strict On 
Option Explicit On 

Imports System.IO
Imports System.String

Public Class ParamIOAnalogOutput
    Inherits ND30Cfg.C_ParamPage

    ' Members to handle register Adresses and contents for OUTPUT    
    Private m_iFrgAnOut1 As Integer         ' Register Address
    ''' <summary>
    ''' Raw offset byte from slot 2. Values above 127 are read as negative by subtracting 255.
    ''' </summary>
    Private m_iAnOutOffs As Integer
    ''' <summary>
    ''' Raw scaling byte from slot 3, decoded the same signed way as the offset.
    ''' </summary>
    Private m_iAnOutFakt As Integer
    ''' <summary>
    ''' Config byte from slot 4. Only bit 0 is used here, and a set bit means the output is
    ''' disabled.
    ''' </summary>
    Private m_iAnOutConfig As Integer


    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call

    End Sub

    Public Overrides Sub ParamActive()
        ' The slot numbers set here are the indices used by every getData and setData call in this
        ' class, so moving an address means changing all of them.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 4)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFF24, C_NBMap.E_ObjSize.ND_WORD)  ' 0xff24
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFF26, C_NBMap.E_ObjSize.ND_BYTE)  ' 0xff26
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFF27, C_NBMap.E_ObjSize.ND_BYTE)  ' 0xff27
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &HFF20, C_NBMap.E_ObjSize.ND_BYTE)  ' 0xff20

        MyBase.ParamActive()
    End Sub

    Public Overrides Sub ParamDeactive()
        MyBase.ParamDeactive()

        ' Clears the yellow marker that ParamUpdate sets for a negative scaling value, and zeroes
        ' both bars so no stale position is shown.
        TB_An1_Offset.BackColor = Control.DefaultBackColor
        TB_An1_Skalierung.BackColor = Control.DefaultBackColor

        TB_An1_Offset.Value = 0
        TB_An1_Skalierung.Value = 0
    End Sub

    Public Overrides Function ParamUpdate() As Boolean

        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) = True Then

            m_iFrgAnOut1 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iAnOutOffs = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iAnOutFakt = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            m_iAnOutConfig = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)

            ' Konfiguraiton prüfen auf Analog 1
            If ((m_iAnOutConfig And &H1) = 0) Then
                CB_Analog1_aktiv.Checked = True
                GB_Analogausgang1.Enabled = True
                GB_Zeiger.Enabled = True
            Else
                ' When the output is disabled the groups are greyed and the function returns
                ' early. The button caption and percent labels then keep whatever text they last
                ' had, though the flag handling matches the normal exit.
                CB_Analog1_aktiv.Checked = False
                GB_Analogausgang1.Enabled = False
                GB_Zeiger.Enabled = False
                TB_An1_Skalierung.BackColor = Control.DefaultBackColor
                ParamUpdate = NeedNoReset
                NeedNoReset = True
                Exit Function
            End If

            Dim pRegDef As C_Dictionary.RegisterDefinition
            ' Looks up the register whose address is held in slot 1 so that its name becomes the
            ' button caption.
            pRegDef = Dic.RegisterByAddress(m_iFrgAnOut1, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.ALL)
            BN_OutRegister.Text = pRegDef.Name


            '--------- Offset und Skalierung ---------
            'bit mit Vorzeichen

            ' Skalierung
            Dim iValue As Integer

            ' The scaling byte is signed. Raw values above 127 map to negative percent through
            ' -255 + raw and \ 127, which truncates toward zero. For example, raw 200 gives 100 *
            ' -55 \ 127 = -43.
            If (m_iAnOutFakt > 127) Then
                TB_An1_Skalierung.BackColor = Color.Yellow
                iValue = (100 * (-255 + m_iAnOutFakt)) \ 127
            Else
                TB_An1_Skalierung.BackColor = Control.DefaultBackColor
                iValue = (m_iAnOutFakt * 100) \ 127
            End If

            TB_An1_Skalierung.Value = iValue

            ' The value is an Integer, so "0.0" always shows ".0", as in "-43.0 %".
            LB_Skalierung.Text = iValue.ToString("0.0") + " %"

            ' Offset
            Dim iOffsValue As Integer

            ' The offset is made signed before scaling, unlike the formula above. For example, raw
            ' 200 gives -55, then 100 * -55 \ 127 = -43.
            If (m_iAnOutOffs > 127) Then
                iOffsValue = -255 + m_iAnOutOffs
            Else
                iOffsValue = m_iAnOutOffs
            End If

            ' Raw 127 gives 100, and raw 128 becomes -127, which gives -100.
            iOffsValue = (100 * iOffsValue) \ 127

            TB_An1_Offset.Value = iOffsValue
            LB_Offset.Text = iOffsValue.ToString("0.0") + " %"

        Else
            LB_Skalierung.Text = "--"
            LB_Offset.Text = "--"
            BN_OutRegister.Text = "--"
            TB_An1_Offset.Value = 0
            TB_An1_Skalierung.Value = 0
        End If

        ' LB_ValueX Fields are not touched by user
        ' So we can (at least for this param page) set NeedNoReset to true
        ParamUpdate = NeedNoReset
        ' The caller gets the flag as it was before this call. A later call returns False only if
        ' the checkbox handler cleared the flag in between.
        NeedNoReset = True
    End Function


    Private Sub CB_Analog1_aktiv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Analog1_aktiv.Click

        If (PageActiveFlag = True) Then

            If CB_Analog1_aktiv.Checked = True Then
                ' Only bit 0 is changed and the other config bits are kept. A checked box clears
                ' the bit, which enables the output.
                m_iAnOutConfig = m_iAnOutConfig And Not &H1
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, m_iAnOutConfig)
            Else
                m_iAnOutConfig = m_iAnOutConfig Or &H1
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, m_iAnOutConfig)
            End If

            ' Makes the next ParamUpdate return False.
            NeedNoReset = False

        End If

    End Sub

    Private Sub TB_An1_Skalierung_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_An1_Skalierung.Scroll

        If PageActiveFlag = True Then
            Dim iVal As Integer

            ' Inverts the percent conversion. For example, 100 gives 127, and -43 gives -5461 \
            ' 100 = -54, which is stored as 255 - 54 = 201.
            iVal = (TB_An1_Skalierung.Value * 127) \ 100

            If iVal < 0 Then
                iVal = 255 + iVal
            End If

            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, iVal)
        End If
    End Sub

    Private Sub TB_An1_Offset_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_An1_Offset.Scroll

        If PageActiveFlag = True Then
            Dim iVal As Integer

            ' Same inverse mapping as the scaling bar, written to the offset slot 2.
            iVal = (TB_An1_Offset.Value * 127) \ 100

            If iVal < 0 Then
                iVal = 255 + iVal
            End If

            Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, iVal)
        End If
    End Sub

    Private Sub BN_OutRegister_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BN_OutRegister.Click

        If PageActiveFlag = True Then
            Dim pResult As DialogResult

            ' The current caption, either a register name or "--", is passed to the shared
            ' register dialog.
            pResult = Dic.DiaReg.ShowDialog(BN_OutRegister.Text)

            If pResult = DialogResult.OK Then
                ' Only an OK result changes slot 1, and it stores the chosen register's address
                ' rather than its name.
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, Dic.DiaReg.Selection.Adress)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reads the register contents from MemMap by address rather than from the LOCAL slots. It
    ''' overwrites the page's four fields with them, so the page's cached values match the report
    ''' afterwards.
    ''' </summary>
    Public Overrides Function FormatHTML(ByRef rFile As IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean

        Dim FrgAnOut1 As C_ND30MemoryMap.T_MemoryMap
        Dim AnOutOffset As C_ND30MemoryMap.T_MemoryMap
        Dim AnOutFactor As C_ND30MemoryMap.T_MemoryMap
        Dim AnOutConfig As C_ND30MemoryMap.T_MemoryMap

        FrgAnOut1 = MemMap.getMapContent(&HFF24, C_NBMap.E_ObjSize.ND_WORD)
        AnOutOffset = MemMap.getMapContent(&HFF26, C_NBMap.E_ObjSize.ND_BYTE)
        AnOutFactor = MemMap.getMapContent(&HFF27, C_NBMap.E_ObjSize.ND_BYTE)
        AnOutConfig = MemMap.getMapContent(&HFF20, C_NBMap.E_ObjSize.ND_BYTE)

        ' Write HTML Code
        rFile.WriteLine("<h3>" + getTitle() + "</h3>")

        m_iFrgAnOut1 = FrgAnOut1.iContent
        m_iAnOutOffs = AnOutOffset.iContent
        m_iAnOutFakt = AnOutFactor.iContent
        m_iAnOutConfig = AnOutConfig.iContent

        If (m_iAnOutConfig And &H1) = 0 Then
            rFile.WriteLine("<table border=1 cellpadding=5>")
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<th>Register<th>Address<th>Value")

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" + AnOutFactor.sName)
            ' Addresses are printed as 16-bit hex, the two byte contents as 8-bit hex, the source
            ' register content as 16-bit hex and the config byte as 8-bit binary.
            rFile.WriteLine("<td>0x" + Dic.Int2Hex(16, AnOutFactor.iAddr))
            rFile.WriteLine("<td>0x" + Dic.Int2Hex(8, AnOutFactor.iContent))

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" + AnOutOffset.sName)
            rFile.WriteLine("<td>0x" + Dic.Int2Hex(16, AnOutOffset.iAddr))
            rFile.WriteLine("<td>0x" + Dic.Int2Hex(8, AnOutOffset.iContent))

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" + FrgAnOut1.sName)
            rFile.WriteLine("<td>0x" + Dic.Int2Hex(16, FrgAnOut1.iAddr))
            rFile.WriteLine("<td>0x" + Dic.Int2Hex(16, FrgAnOut1.iContent))

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" + AnOutConfig.sName)
            rFile.WriteLine("<td>0x" + Dic.Int2Hex(16, AnOutConfig.iAddr))
            rFile.WriteLine("<td>B'" + Dic.Int2Bin(8, AnOutConfig.iContent))

            rFile.WriteLine("<tr><td colspan=3>")
            rFile.WriteLine("<p>" + CB_Analog1_aktiv.Text + " : Yes </p>")

            Dim pRegDef As C_Dictionary.RegisterDefinition
            pRegDef = Dic.RegisterByAddress(m_iFrgAnOut1, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.ALL)
            rFile.WriteLine("<p>" + GB_Zeiger.Text + " : " + pRegDef.Name + "</p>")

            Dim meas As String
            Dim measInt As Integer

            ' Uses the same signed decoding as ParamUpdate, so the report matches the labels shown
            ' on the page.
            If (m_iAnOutFakt > 127) Then
                measInt = (100 * (-255 + m_iAnOutFakt)) \ 127
            Else
                measInt = (m_iAnOutFakt * 100) \ 127
            End If

            meas = measInt.ToString("0.0") + " %"
            rFile.WriteLine("<p>" + L_Skalierung.Text + " : " + meas + "</p>")

            If (m_iAnOutOffs > 127) Then
                measInt = -255 + m_iAnOutOffs
            Else
                measInt = m_iAnOutOffs
            End If

            measInt = (100 * measInt) \ 127
            meas = measInt.ToString("0.0") + " %"
            rFile.WriteLine("<p>" + L_Offset.Text + " : " + meas + "</p>")

            rFile.WriteLine("<p></p>")
            rFile.WriteLine("</table>")
        Else
            ' A disabled output gets only a dash under the heading, with no table.
            rFile.WriteLine("<p>-</p>")
        End If

        ' Returns True in both branches.
        Return True
    End Function

End Class
