' Shows, edits and reports three ramp values of a device register map: ramp plus, ramp minus and
' quick stop. Three pointer registers each hold the address of the register that actually carries
' one ramp value. ParamUpdate rebinds local map slots 1 to 3 to those addresses, so the sliders
' read and write whichever register is pointed to. ParamActive lays out the seven local slots that
' the other Map-based members index by number. Bit 7 of a byte register chooses which RampenFaktor
' entry scales the raw values. FormatHTML repeats the same pointer walk over a memory-map snapshot
' to write an HTML table.
Partial Public Class ParamLimitationRamps

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Slots 1 to 3 start bound to the default ramp registers, and ParamUpdate rebinds them later.
    ''' Slots 4 to 6 are the pointer words whose contents are addresses. Slot 7 is a single byte
    ''' that is read only for its bit 7.
    ''' </summary>
    Public Overrides Sub ParamActive()
        'Register
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 7)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 65274, C_NBMap.E_ObjSize.ND_WORD)  'RampeP
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65276, C_NBMap.E_ObjSize.ND_WORD)  'RampeM
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 65278, C_NBMap.E_ObjSize.ND_WORD)  'SchRamp
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 65192, C_NBMap.E_ObjSize.ND_WORD)  'RampP
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, 65194, C_NBMap.E_ObjSize.ND_WORD)  'RampM
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, 65220, C_NBMap.E_ObjSize.ND_WORD)  'SchlRamp
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, 65285, C_NBMap.E_ObjSize.ND_BYTE)  'RampenFaktor

        MyBase.ParamActive()
    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        Dim Val As Integer
        Dim FrqFaktor As Integer
        Dim ValF As Double

        'Parameter aktualisieren
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then

            ' Bit 7 picks the index into RampenFaktor: a byte of &H85 gives &H80 after the mask,
            ' so index 1, while &H05 gives 0, so index 0.
            If (Map.getData(C_NBMap.E_MainIndex.LOCAL, 7) And &H80) > 0 Then FrqFaktor = 1 Else FrqFaktor = 0

            'Beschleunigung+
            Val = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            ' The raw register value is divided by the selected factor and then by 1000. With a
            ' factor of 2, a raw 3000 shows as 1.500.
            ValF = Val / C_ParamPage.Dic.RampenFaktor(FrqFaktor) / 1000
            LB_Rampe_plus.Text = ValF.ToString("0.000")
            ' The slider keeps the unscaled raw value, so its range is in register units, not in
            ' the label's units.
            TB_Rampe_plus.Value = Val

            'Beschleunigung-
            Val = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            ValF = Val / C_ParamPage.Dic.RampenFaktor(FrqFaktor) / 1000
            LB_Rampe_minus.Text = ValF.ToString("0.000")
            TB_Rampe_minus.Value = Val

            'Schnellstop
            Val = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            ValF = Val / C_ParamPage.Dic.RampenFaktor(FrqFaktor) / 1000
            LB_Schnellstop.Text = ValF.ToString("0.000")
            TB_Schnellstop.Value = Val

            'Sppeicherort Rampe+
            Val = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            ' A pointer must be even. An odd value such as 65275 is replaced by 65274, which is
            ' slot 1's initial address. The replacement goes both into Val and into the map
            ' through setData, so later updates read the corrected pointer.
            If Val Mod 2 = 1 Then 'even wandeln
                Val = 65274 : Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, 65274)
            End If

            ' The text is left alone while the list is open, so a periodic update does not
            ' overwrite the entry the user is choosing.
            If CB_Rampe_plus.DroppedDown = False Then
                CB_Rampe_plus.Text = Dic.RegisterByAddress(Val, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.ALL).Name
                ' The slider can be edited only when the pointer names one of the three ramp
                ' registers. Any other target disables it.
                Select Case CB_Rampe_plus.Text
                    Case "Rampe+", "Rampe-", "SchRampe"
                        TB_Rampe_plus.Enabled = True
                    Case Else
                        TB_Rampe_plus.Enabled = False
                End Select
            End If

            'Map schreiben
            If Val <> Map.getAddr(C_NBMap.E_MainIndex.LOCAL, 1) Then
                ' Slot 1 is rebound only when the pointer differs from its current address. Its
                ' data was read earlier in this call, so after a change the label and slider still
                ' show the old target until a later call.
                Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, Val, C_NBMap.E_ObjSize.ND_WORD)
            End If

            'Sppeicherort Rampe-
            Val = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)
            ' This is the same even-address rule for the ramp minus pointer, which falls back to
            ' 65276, slot 2's initial address.
            If Val Mod 2 = 1 Then 'even wandeln
                Val = 65276 : Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, 65276)
            End If

            If CB_Rampe_minus.DroppedDown = False Then
                CB_Rampe_minus.Text = Dic.RegisterByAddress(Val, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.ALL).Name
                Select Case CB_Rampe_minus.Text
                    Case "Rampe+", "Rampe-", "SchRampe"
                        TB_Rampe_minus.Enabled = True
                    Case Else
                        TB_Rampe_minus.Enabled = False
                End Select
            End If

            'Map schreiben
            If Val <> Map.getAddr(C_NBMap.E_MainIndex.LOCAL, 2) Then
                Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, Val, C_NBMap.E_ObjSize.ND_WORD)
            End If

            'Sppeicherort Schnellstop
            Val = Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)
            ' This is the same even-address rule for the quick stop pointer, which falls back to
            ' 65278, slot 3's initial address.
            If Val Mod 2 = 1 Then 'even wandeln
                Val = 65278 : Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, 65278)
            End If

            If CB_Rampe_Schnellstop.DroppedDown = False Then
                CB_Rampe_Schnellstop.Text = Dic.RegisterByAddress(Val, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.ALL).Name
                Select Case CB_Rampe_Schnellstop.Text
                    Case "Rampe+", "Rampe-", "SchRampe"
                        TB_Schnellstop.Enabled = True
                    Case Else
                        TB_Schnellstop.Enabled = False
                End Select
            End If

            'Map schreiben
            If Val <> Map.getAddr(C_NBMap.E_MainIndex.LOCAL, 3) Then
                Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, Val, C_NBMap.E_ObjSize.ND_WORD)
            End If
        Else
            ' When the local map is not valid, only the labels are blanked. Sliders and combo
            ' boxes keep their last values.
            LB_Rampe_plus.Text = "--"
            LB_Rampe_minus.Text = "--"
            LB_Schnellstop.Text = "--"
        End If
        ' The method returns True whether or not the map was valid.
        Return True
    End Function

    ''' <summary>
    ''' The raw slider value is written into slot 1, which ParamUpdate may have rebound to the
    ''' pointed-to register. Writes happen only while PageActiveFlag is set.
    ''' </summary>
    Private Sub TB_Rampe_plus_Scroll_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Rampe_plus.Scroll
        If PageActiveFlag Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, TB_Rampe_plus.Value)
        End If
    End Sub

    Private Sub TB_Rampe_minus_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Rampe_minus.Scroll
        If PageActiveFlag Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, TB_Rampe_minus.Value)
        End If
    End Sub

    Private Sub TB_Schnellstop_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Schnellstop.Scroll
        If PageActiveFlag Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, TB_Schnellstop.Value)
        End If
    End Sub

    ''' <summary>
    ''' The chosen name is turned into an address and stored in pointer slot 4. ParamUpdate later
    ''' validates it and rebinds slot 1 to it. Only a nonzero address is stored, so a zero result
    ''' leaves the pointer unchanged.
    ''' </summary>
    Private Sub CB_Rampe_plus_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Rampe_plus.SelectedIndexChanged
        If PageActiveFlag Then
            Dim Addr As Integer
            Addr = Dic.RegisterByName(CB_Rampe_plus.SelectedItem.ToString(), C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Adress
            If Addr Then
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, Addr)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the same as the ramp plus handler, but it stores into pointer slot 5, which drives
    ''' slot 2.
    ''' </summary>
    Private Sub CB_Rampe_minus_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Rampe_minus.SelectedIndexChanged
        If PageActiveFlag Then
            Dim Addr As Integer
            Addr = Dic.RegisterByName(CB_Rampe_minus.SelectedItem.ToString(), C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Adress
            If Addr Then
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, Addr)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the same as the ramp plus handler, but it stores into pointer slot 6, which drives
    ''' slot 3.
    ''' </summary>
    Private Sub CB_Rampe_Schnellstop_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Rampe_Schnellstop.SelectedIndexChanged
        If PageActiveFlag Then
            Dim Addr As Integer
            Addr = Dic.RegisterByName(CB_Rampe_Schnellstop.SelectedItem.ToString(), C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Adress
            If Addr Then
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, Addr)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The method works from the MemMap snapshot, not from the live Map, reading the factor byte
    ''' and the three pointer words at fixed addresses. For each pointer it writes the pointer row,
    ''' then either follows an even address to the target register or reports an odd one. It always
    ''' returns True.
    ''' </summary>
    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean
        Dim Str As String = " "
        Dim rec As C_ND30MemoryMap.T_MemoryMap
        Dim rec1, rec2, rec3 As C_ND30MemoryMap.T_MemoryMap
        Dim rec11, rec22, rec33 As C_ND30MemoryMap.T_MemoryMap
        Dim RampePl As Integer
        Dim RampeMn As Integer
        Dim SchRampe As Integer

        '3 Rampen Variablen
        Dim FrqFaktor As Integer
        Dim ValF As Double

        'aktuelle Werte vorbereiten
        rec = MemMap.getMapContent(65285, C_NBMap.E_ObjSize.ND_BYTE)

        'Adresse 1 
        rec1 = MemMap.getMapContent(65192, C_NBMap.E_ObjSize.ND_WORD)

        'Adresse 2
        rec2 = MemMap.getMapContent(65194, C_NBMap.E_ObjSize.ND_WORD)

        'Adresse 3 
        rec3 = MemMap.getMapContent(65220, C_NBMap.E_ObjSize.ND_WORD)

        'RampenFaktor bestimmen
        If (rec.iContent And &H80) > 0 Then FrqFaktor = 1 Else FrqFaktor = 0

        'Html Ausgabe
        rFile.WriteLine("<h3>" & getTitle() & "</h3>")

        'Tabelle
        rFile.WriteLine("<table border=1 cellpadding=5>")

        'Überschrift
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<th>Register<th>Address<th>Value")

        '1. erste Adresse
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & rec1.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, rec1.iAddr))
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, rec1.iContent))
        rFile.WriteLine("<tr><td colspan=3>")
        ' Only an even pointer is followed, matching ParamUpdate's rule. For example, content
        ' 0xFEFA is looked up and printed as a second row together with its scaled value.
        If rec1.iContent Mod 2 = 0 Then
            rec11 = MemMap.getMapContent(rec1.iContent, C_NBMap.E_ObjSize.ND_WORD)
            rFile.WriteLine("<p>" & rec1.sName & " point to " & rec11.sName & "</p>")
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & rec11.sName)
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, rec11.iAddr))
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, rec11.iContent))
            rFile.WriteLine("<tr><td colspan=3>")
            RampePl = rec11.iContent

            ' This uses the same scaling as ParamUpdate: the target's raw content is divided by
            ' RampenFaktor at the bit-7 index, then by 1000.
            ValF = RampePl / Dic.RampenFaktor(FrqFaktor) / 1000
            rFile.WriteLine("<p>" & L_RampePl.Text & " = " & ValF.ToString("0.000") & " </p>")
        Else
            ' For an odd pointer, no target is looked up and no scaled value is written. Only the
            ' message is written.
            rFile.WriteLine("<p>" & rec1.sName & " point to " & "invalid " & " odd " & "address!</p>")
        End If

        '2. zweite Adresse
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & rec2.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, rec2.iAddr))
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, rec2.iContent))
        rFile.WriteLine("<tr><td colspan=3>")
        ' The second pointer is handled the same way as the first.
        If rec2.iContent Mod 2 = 0 Then
            rec22 = MemMap.getMapContent(rec2.iContent, C_NBMap.E_ObjSize.ND_WORD)
            rFile.WriteLine("<p>" & rec2.sName & " point to " & rec22.sName & "</p>")
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & rec22.sName)
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, rec22.iAddr))
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, rec22.iContent))
            rFile.WriteLine("<tr><td colspan=3>")
            RampeMn = rec22.iContent
            ValF = RampeMn / Dic.RampenFaktor(FrqFaktor) / 1000
            rFile.WriteLine("<p>" & L_RampeMn.Text & " = " & ValF.ToString("0.000") & " </p>")
        Else
            rFile.WriteLine("<p>" & rec2.sName & " point to " & "invalid " & " odd " & "address!</p>")
        End If

        '3. dritte Adresse
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & rec3.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, rec3.iAddr))
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, rec3.iContent))
        rFile.WriteLine("<tr><td colspan=3>")
        ' The third pointer is handled the same way as the first.
        If rec3.iContent Mod 2 = 0 Then
            rec33 = MemMap.getMapContent(rec3.iContent, C_NBMap.E_ObjSize.ND_WORD)
            rFile.WriteLine("<p>" & rec3.sName & " point to " & rec33.sName & "</p>")
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & rec33.sName)
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, rec33.iAddr))
            rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, rec33.iContent))
            rFile.WriteLine("<tr><td colspan=3>")
            SchRampe = rec33.iContent
            ValF = SchRampe / Dic.RampenFaktor(FrqFaktor) / 1000
            rFile.WriteLine("<p>" & L_SchRampe.Text & " = " & ValF.ToString("0.000") & " </p>")
        Else
            rFile.WriteLine("<p>" & rec3.sName & " point to " & "invalid " & " odd " & "address!</p>")
        End If
        rFile.WriteLine("<p></p>")

        'Ende
        rFile.WriteLine("</table>")

        Return True
    End Function


End Class
