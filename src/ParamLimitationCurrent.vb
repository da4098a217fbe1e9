''' <summary>
''' Page for the I²t limit, its time constant and the peak current limit. It also shows live system
''' load and effective current and writes the registers into the HTML report.
''' </summary>
Public Class ParamLimitationCurrent
    Inherits C_ParamPage

    Private IOmax As Integer

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        ' Dieser Aufruf ist für Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        PBV_System.SetLimitBar(0, 116)           ' maximal angezeigter Prozessbalken Lage
        ' Both bars use 0..116, the same range as TB_IQuadratT and TB_Imax, so all four indicators
        ' share one scale. This must stay after InitializeComponent, which creates the bars.
        PBV_IEff.SetLimitBar(0, 116)           ' maximal angezeigter Prozessbalken Lage
    End Sub

    Public Overrides Sub ParamActive()
        ' Besetzt die Map, durch die ParamUpdate() Informationen bekommt.
        MyBase.Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 6)
        ' Indices 1..6 here are the indices read by ParamUpdate and written by the Scroll and
        ' Click handlers, so renumbering must change them all. setMaxIndex must stay at the
        ' highest index used.
        MyBase.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFF2E, C_NBMap.E_ObjSize.ND_BYTE)      'P400 - Motoreinzelwerte
        MyBase.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFEEF, C_NBMap.E_ObjSize.ND_BYTE)      'P340 - thermisches Motormodell
        MyBase.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFF35, C_NBMap.E_ObjSize.ND_BYTE)      'P401 - Hoechststrom des Motors
        MyBase.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &HFF6E, C_NBMap.E_ObjSize.ND_WORD)      'P352 - Systembearbeitung
        MyBase.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, &HFE8B, C_NBMap.E_ObjSize.ND_BYTE)      'P101 - Geraetedaten
        MyBase.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, &HC01A, C_NBMap.E_ObjSize.ND_WORD)      ' Stromistwert Quadrat FelIs² 

        ' Called after all six objects are set, so the base call sees the complete map.
        MyBase.ParamActive()
    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        Dim temp As Integer
        Dim tempd As Double
        Dim Stromwertfaktor As Integer

        If MyBase.Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then

            ' Stromwertfaktor is taken from register 5 and only serves as the index into
            ' Effektivstromfaktor below.
            Stromwertfaktor = Dic.My_SHLR(MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 5), 4)

            ' Die Strombegrenzung bzw. Stromrichtergroesse entnehmen
            temp = MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            ' Bit 7 of register 1 is the time-constant enable flag, and bits 0..6 carry the I²t
            ' limit shown on TB_IQuadratT.
            If ((temp And &H80) = 0) Then               ' keine Zeitkonstante
                CB_ZeitKonstAktiv.Checked = False       ' Flag löschen
                TB_Zeitkonstante.Enabled = False        ' Zeitkonstante deaktivieren
                TB_Zeitkonstante.Value = TB_Zeitkonstante.Minimum   ' Zeitkonstante auf min
            Else                                        ' Zeitkonstante wird angezeigt
                TB_Zeitkonstante.Enabled = True             ' Aktiv
                CB_ZeitKonstAktiv.Checked = True
            End If

            temp = temp And Not &H80                    ' Bit7 interessiert nicht

            ' Der Wert liegt oder geht ueber den Balken hinaus
            If ((temp < TB_IQuadratT.Minimum) Or (temp > TB_IQuadratT.Maximum)) Then
                ' TrackBar.Value throws ArgumentOutOfRangeException outside Minimum..Maximum, so
                ' out-of-range register values are pinned to the nearest end. The label text below
                ' still uses the unpinned temp.
                If (temp > TB_IQuadratT.Maximum) Then
                    TB_IQuadratT.Value = TB_IQuadratT.Maximum
                Else
                    TB_IQuadratT.Value = TB_IQuadratT.Minimum
                End If
            Else
                ' Absolute Position des Indikators
                TB_IQuadratT.Value = temp
            End If
            ' A factor of 1 switches every readout on this page to percent of the 116-step scale.
            ' Any other factor gives Aeff as temp times that factor.
            If (Dic.Effektivstromfaktor(Stromwertfaktor) = 1) Then
                tempd = CType(temp * 200, Double) / 116             ' Aeff
                LB_iQt.Text = tempd.ToString("0.0") & " %"     ' Angabe in Max.-Wert
            Else
                tempd = temp * Dic.Effektivstromfaktor(Stromwertfaktor)    'berechnen
                LB_iQt.Text = tempd.ToString("0.0") & " Aeff"     ' Angabe in Aeff
            End If
            ' die inversen Quadratmittelwerte des Stromes
            If (temp > 58) Then
                ' On the percent scale, temp*200/116 puts 58 at exactly 100 %, so red marks a
                ' limit above 100 % and 116 marks 200 %.
                TB_IQuadratT.BackColor = Color.Red
            Else
                TB_IQuadratT.BackColor = SystemColors.Control
            End If

            If TB_Zeitkonstante.Enabled = True Then
                temp = MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)

                ' Der Wert liegt oder geht ueber den Balken hinaus
                If ((temp < TB_Zeitkonstante.Minimum) Or (temp > TB_Zeitkonstante.Maximum)) Then
                    If (temp > TB_Zeitkonstante.Maximum) Then
                        TB_Zeitkonstante.Value = TB_Zeitkonstante.Maximum
                    Else
                        TB_Zeitkonstante.Value = TB_Zeitkonstante.Minimum
                    End If
                Else
                    ' Absolute Position des Indikators
                    TB_Zeitkonstante.Value = temp
                End If
            Else              ' keine Zeitkonstante
                ' With the flag clear, the readout is computed as if the register held 255, which
                ' gives about 25.5 s.
                TB_Zeitkonstante.Value = TB_Zeitkonstante.Maximum ' Zeitkonstante auf max
                temp = 255                       ' aus der Zeitkonstanten ergebene Werte
            End If

            ' aus der angezeigten Umrechnen
            Dim d As Double = (-0.1) / Math.Log(temp / 256.0)

            ' d = -0.1 / ln(temp/256), using the raw register value rather than the clamped
            ' slider. For example, 231 gives about 0.97 s and 255 gives about 25.5 s. Only values
            ' below about 226 fall under 0.8 s and are shown in ms.
            If (d < 0.8) Then     ' Wenn kleiner als 0.8s dann Anzeige als ms 
                Dim l As Double = 1000 * d
                LB_TCi.Text = l.ToString("0") & " ms"
            Else
                LB_TCi.Text = d.ToString("0.0") & " s"
            End If

            temp = MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)

            ' Der Wert liegt oder geht ueber den Balken hinaus
            If ((temp < TB_Imax.Minimum) Or (temp > TB_Imax.Maximum)) Then
                If (temp > TB_Imax.Maximum) Then
                    TB_Imax.Value = TB_Imax.Maximum
                Else
                    TB_Imax.Value = TB_Imax.Minimum
                End If
            Else
                ' Absolute Position des Indikators
                TB_Imax.Value = temp
            End If
            If (Dic.Effektivstromfaktor(Stromwertfaktor) = 1) Then
                tempd = CType(temp * 200, Double) / 116         ' Aeff
                LB_iimax.Text = tempd.ToString("0.0") & " %"     ' Angabe in Max.-Wert
            Else
                tempd = temp * Dic.Effektivstromfaktor(Stromwertfaktor)     'berechnen
                LB_iimax.Text = tempd.ToString("0.0") & " Aeff"     ' Angabe in Aeff
            End If

            ' Aktuelle Systemauslastung des Stromrichters I²*ts. P352
            temp = Dic.My_SHLR(MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 4), 4)    ' Geräte unabhängiger Wert

            ' Der Wert liegt oder geht ueber den Balken hinaus
            If ((temp < PBV_System.getMinimum()) Or (temp > PBV_System.getMaximum())) Then
                If (temp > PBV_System.getMaximum()) Then
                    PBV_System.SetValue(PBV_System.getMaximum())
                Else
                    PBV_System.SetValue(PBV_System.getMinimum())
                End If
            Else
                ' Absolute Position des Indikators
                PBV_System.SetValue(temp)
            End If
            If (Dic.Effektivstromfaktor(Stromwertfaktor) = 1) Then
                tempd = CType(temp * 200, Double) / 116          ' Aeff
                LB_ISystem.Text = tempd.ToString("0.0") & " %"     ' Angabe in Prozent
            Else
                tempd = temp * Dic.Effektivstromfaktor(Stromwertfaktor)    'berechnen
                LB_ISystem.Text = tempd.ToString("0.0") & " Aeff"     ' Angabe in Aeff
            End If

            ' Aktueller Effektivwert des Stromes 
            temp = MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)
            ' ziehen der Wurzel
            temp = CInt(System.Math.Sqrt(temp))

            ' Der Wert liegt oder geht ueber den Balken hinaus
            If ((temp < PBV_IEff.getMinimum()) Or (temp > PBV_IEff.getMaximum())) Then
                If (temp > PBV_IEff.getMaximum()) Then
                    PBV_IEff.SetValue(PBV_IEff.getMaximum())
                Else
                    PBV_IEff.SetValue(PBV_IEff.getMinimum())
                End If
            Else
                ' Absolute Position des Indikators
                PBV_IEff.SetValue(temp)
            End If
            ' temp here is the rounded square root of register 6, so a raw 3364 becomes 58 and
            ' shows as 100.0 %.
            If (Dic.Effektivstromfaktor(Stromwertfaktor) = 1) Then
                tempd = CType(temp * 200, Double) / 116          ' Aeff
                LB_iEff.Text = tempd.ToString("0.0") & " %"     ' Angabe in Prozent
            Else
                tempd = temp * Dic.Effektivstromfaktor(Stromwertfaktor)     'berechnen
                LB_iEff.Text = tempd.ToString("0.0") & " Aeff"     ' Angabe in Aeff
            End If
        Else
            ' With an invalid map only the texts are reset, and sliders and bars keep their last
            ' positions.
            LB_iEff.Text = "--"     ' Angabe in Prozent
            LB_iimax.Text = "--"     ' Angabe in Prozent
            LB_TCi.Text = "--"
            LB_iQt.Text = "--"
            LB_ISystem.Text = "--"
        End If

        ' Always reports success, whether or not the map was valid.
        Return True
    End Function

    ''' <summary>
    ''' Scroll is raised only by user input, not by the Value assignments in ParamUpdate, so those
    ''' refreshes never write back to the map.
    ''' </summary>
    Private Sub TB_IQuadratT_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_IQuadratT.Scroll
        Dim temp As Integer

        ' aendert der Nutzer von sich aus die Parameter
        If PageActiveFlag Then
            ' Die Strombegrenzung bzw. Stromrichtergroesse aktualisieren
            temp = MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            ' Keep only the current bit 7 so moving the slider rewrites the limit bits without
            ' changing the time-constant flag.
            temp = temp And &H80
            MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, TB_IQuadratT.Value Or temp)
        End If
    End Sub

    Private Sub TB_Zeitkonstante_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Zeitkonstante.Scroll
        ' aendert der Nutzer von sich aus die Parameter
        If PageActiveFlag Then
            ' Die Strombegrenzung bzw. Stromrichtergroesse aktualisieren
            MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, TB_Zeitkonstante.Value)
        End If
    End Sub

    Private Sub TB_Imax_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Imax.Scroll
        ' aendert der Nutzer von sich aus die Parameter
        If PageActiveFlag Then
            ' Die Strombegrenzung bzw. Stromrichtergroesse aktualisieren
            MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, TB_Imax.Value)
        End If
    End Sub

    Private Sub CB_ZeitKonstAktiv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_ZeitKonstAktiv.Click
        Dim temp As Integer
        ' aendert der Nutzer von sich aus die Parameter
        If PageActiveFlag Then
            temp = MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            ' Zeitkonstante aktiv oder inaktiv
            If (CB_ZeitKonstAktiv.Checked = True) Then
                ' Click fires after the box has toggled, so Checked is already the new state. The
                ' slider is enabled or disabled only on the next ParamUpdate.
                temp = temp Or &H80
            Else
                temp = temp And Not &H80
            End If
            ' Zeitkonstante aktivieren oder deaktivieren
            MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, temp)
        End If
    End Sub
 

    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean
        Dim tt As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(&HFF2E, C_NBMap.E_ObjSize.ND_BYTE)
        Dim tA As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(&HFEEF, C_NBMap.E_ObjSize.ND_BYTE)
        Dim t2 As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(&HFF35, C_NBMap.E_ObjSize.ND_BYTE)
        Dim l2 As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(&HFF6E, C_NBMap.E_ObjSize.ND_WORD)
        Dim Stromwertfaktor As Integer
        Dim TCi As Double                            ' Zeitkonstante
        Dim Tx1 As Double
        Dim ITRti As Integer
        Dim l5 As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(&HFE8B, C_NBMap.E_ObjSize.ND_BYTE)
        Dim Wert As Integer

        rFile.WriteLine("<h3>" & getTitle() & "</h3>")
        rFile.WriteLine("<table border=1 cellpadding=5>")  'Tabelle mit Raster
        ' Tabellen Kopfzeile
        rFile.WriteLine("<tr>")      ' neue Zeile
        rFile.WriteLine("<th>Register<th>Address<th>Value")
        ' Tabellen Daten 
        rFile.WriteLine("<tr>")      ' neue Zeile
        rFile.WriteLine("<td>" & l5.sName)
        rFile.WriteLine("<td>" & "0x" & Dic.Int2Hex(16, l5.iAddr))
        rFile.WriteLine("<td>B'" & Dic.Int2Bin(8, l5.iContent))
        rFile.WriteLine("<tr>")      ' neue Zeile
        rFile.WriteLine("<td>" & tt.sName)
        rFile.WriteLine("<td>" & "0x" & Dic.Int2Hex(16, tt.iAddr))
        rFile.WriteLine("<td>" & "0x" & Dic.Int2Hex(8, tt.iContent))
        rFile.WriteLine("<tr>")      ' neue Zeile
        rFile.WriteLine("<td>" & tA.sName)
        rFile.WriteLine("<td>" & "0x" & Dic.Int2Hex(16, tA.iAddr))
        rFile.WriteLine("<td>" & "0x" & Dic.Int2Hex(8, tA.iContent))
        rFile.WriteLine("<tr>")      ' neue Zeile
        rFile.WriteLine("<td>" & t2.sName)
        rFile.WriteLine("<td>" & "0x" & Dic.Int2Hex(16, t2.iAddr))
        rFile.WriteLine("<td>" & "0x" & Dic.Int2Hex(8, t2.iContent))
        rFile.WriteLine("<tr>")      ' neue Zeile
        rFile.WriteLine("<td>" & l2.sName)
        rFile.WriteLine("<td>" & "0x" & Dic.Int2Hex(16, l2.iAddr))
        rFile.WriteLine("<td>" & "0x" & Dic.Int2Hex(12, l2.iContent))

        ' Eine Zeile aus der Tabelle
        rFile.WriteLine("<tr><td colspan=3>")       ' die neue Spalte soll alle anderen ueberdecken

        ' Effektivstromgroesse
        Stromwertfaktor = Dic.My_SHLR(l5.iContent, 4)       ' Lesen der Stromrichtergroesse
        ' Bit 7 is masked off so the flag does not add 128 to the limit value.
        ITRti = tt.iContent         ' Lesen der I²*TrEff Zeitverhalten
        ITRti = ITRti And Not &H80
        rFile.WriteLine("<p>" & L_IQt.Text & "=" & CurrentText(ITRti, Stromwertfaktor) & "</p>")

        ' die Zeitkonstante aktiv oder nicht
        If ((tt.iContent And &H80) = 0) Then
            rFile.WriteLine("<p>" & CB_ZeitKonstAktiv.Text & ": No " & "</p>")  ' Inactive 
        Else
            rFile.WriteLine("<p>" & CB_ZeitKonstAktiv.Text & ": Yes " & "</p>")             ' active 
            Wert = tA.iContent             ' Zeitkonstante sichern
            ' aus der angezeigten Umrechnen
            TCi = (-0.1) / Math.Log(Wert / 256.0)
            If (TCi < 0.8) Then     ' Wenn kleiner als 0.8s dann Anzeige als ms 
                Tx1 = 1000 * TCi
                rFile.WriteLine("<p>" & L_TCi.Text & "=" & Tx1.ToString("0") & " ms</p>")
            Else
                Tx1 = TCi
                rFile.WriteLine("<p>" & L_TCi.Text & "=" & Tx1.ToString("0.0") & " s</p>")
            End If
        End If

        ' aktueller Stromistwert 
        Wert = t2.iContent          ' Lesen der Stromgrenzwerte
        rFile.WriteLine("<p>" & L_iimax.Text & "=" & CurrentText(Wert, Stromwertfaktor) & "</p>") ' Stromgrenzwerte Anzeige 

        ' Eine unbenutzte Zeile aus der Tabelle
        rFile.WriteLine("<p></p>")
        rFile.WriteLine("</table>")      ' Ende Tabelle
        Return True
    End Function

    ''' <summary>
    ''' A current value in the report's units, as the page shows it: a factor of 1 gives percent
    ''' of the 116-step scale, and any other factor gives Aeff.
    ''' </summary>
    Private Function CurrentText(ByVal iValue As Integer, ByVal Stromwertfaktor As Integer) As String
        If (Dic.Effektivstromfaktor(Stromwertfaktor) = 1) Then
            Return (CType(iValue * 200, Double) / 116).ToString("0.0") & " %"
        End If
        Return (iValue * Dic.Effektivstromfaktor(Stromwertfaktor)).ToString("0.0") & " Aeff"
    End Function
End Class
