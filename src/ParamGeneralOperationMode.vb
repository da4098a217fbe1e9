''' <summary>
''' Edits one packed byte, object 3 of the LOCAL map at &amp;HFF2A, through two groups of radio
''' buttons: CreateBetriebsart writes it as (mode &lt;&lt; 5) Or a source index. ParamActive
''' registers three byte objects in the LOCAL map. ParamUpdate then decodes object 3 into checked
''' buttons, enables only the sources the mode allows, and writes back a corrected byte for
''' combinations it does not recognise. While PageActiveFlag is set, a click in either group
''' rebuilds the byte from the checked buttons and writes it to the map. FormatHTML decodes the same
''' three registers from a memory map into an HTML table, and all three paths share the Betriebsart
''' and Feedback fields.
''' </summary>
Public Class ParamGeneralOperationMode
    Inherits C_ParamPage
    ''' <summary>
    ''' Last value of object 3, as read, built or reported here. CreateBetriebsart reuses its low
    ''' two bits, and FormatHTML overwrites it with the report's value.
    ''' </summary>
    Private Betriebsart As Integer
    ''' <summary>
    ''' Last value of object 2. ParamUpdate tests its low three bits to decide whether
    ''' Analogeingang2, Encoder and Frequenz_Richtung may be offered.
    ''' </summary>
    Private Feedback As Integer
    Private SwVersion As Integer

    ''' <summary>
    ''' Hands the dictionary and map to the base before the designer builds the controls.
    ''' </summary>
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    ''' <summary>
    ''' Declares three LOCAL slots in index order: 1 at &amp;HFF3D, 2 at &amp;HFF05 (read as
    ''' Feedback) and 3 at &amp;HFF2A (the packed mode byte). ParamUpdate and CreateBetriebsart
    ''' address them by these indices, so renumbering here must be matched there.
    ''' </summary>
    Public Overrides Sub ParamActive()


        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 3)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFF3D, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFF05, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFF2A, C_NBMap.E_ObjSize.ND_BYTE)

        MyBase.ParamActive()
    End Sub

    ''' <summary>
    ''' Returns NeedNoReset as it stood, then sets it back to True. The result is therefore False
    ''' when this call wrote a correction, or when a click handler wrote a new byte since the last
    ''' update. If the map is invalid, nothing is read and only that flag is reported.
    ''' </summary>
    Public Overrides Function ParamUpdate() As Boolean
        Dim MyBetriebsart As Integer
        Dim UmdrehenVis As Boolean
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            Betriebsart = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            ' The cases below match the bytes CreateBetriebsart builds as (mode << 5) Or index.
            ' For example, mode 2 with index 12 gives 64 Or 12 = 76.
            MyBetriebsart = C_ParamPage.Dic.My_SHLR(Betriebsart, 5)

            Feedback = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            ' Not applies only to the first comparison. The flag is False when any of Feedback's
            ' low three bits is set, or when the mode byte's low two bits equal 2. It gates
            ' Analogeingang2 in modes 1 to 3 and Encoder and Frequenz_Richtung in mode 4.
            If Not ((Feedback And 7) = 0) Or (Betriebsart And 3) = 2 Then
                UmdrehenVis = False
            Else
                UmdrehenVis = True
            End If

            ' Each mode branch checks its mode button and enables only the sources that mode
            ' accepts. It then checks the source whose full byte matches, or repairs the byte.
            Select Case MyBetriebsart
                Case 1
                    RB_Drehmomentregelung.Checked = True
                    RB_Analogeingang1.Enabled = True
                    RB_Analogeingang2.Enabled = UmdrehenVis
                    RB_Novobus.Enabled = True
                    RB_CAN_Bus.Enabled = True
                    ' Torque mode offers no parallel interface, and CreateBetriebsart maps that
                    ' choice to the Novobus index 16.
                    RB_Parallelinterface.Enabled = False
                    RB_Encoder.Enabled = False
                    RB_Frequenz_Richtung.Enabled = False
                    RB_Intern.Enabled = False
                    Select Case Betriebsart
                        Case 36
                            RB_Analogeingang1.Checked = True
                        Case 40
                            RB_Analogeingang2.Checked = True
                        Case 44
                            RB_CAN_Bus.Checked = True
                        Case 48
                            RB_Novobus.Checked = True

                        Case Else
                            ' And binds tighter than Or, so bits 2 to 4 are cleared and then bit 4
                            ' is set, keeping the mode bits and the low two bits. For example, 52
                            ' And &HE3 = 32, and 32 Or 16 = 48, the Novobus byte.
                            Betriebsart = Betriebsart And &HE3 Or 16
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, Betriebsart)
                            ' Records that a correction was written, so this ParamUpdate returns
                            ' False.
                            NeedNoReset = False

                    End Select
                Case 2
                    RB_Drehzahlregelung.Checked = True
                    RB_Analogeingang1.Enabled = True
                    RB_Analogeingang2.Enabled = UmdrehenVis
                    RB_Novobus.Enabled = True
                    RB_CAN_Bus.Enabled = True
                    RB_Parallelinterface.Enabled = True
                    RB_Encoder.Enabled = False
                    RB_Frequenz_Richtung.Enabled = False
                    RB_Intern.Enabled = False
                    Select Case Betriebsart
                        Case 68
                            RB_Analogeingang1.Checked = True
                        Case 72
                            RB_Analogeingang2.Checked = True
                        Case 76
                            RB_CAN_Bus.Checked = True
                        Case 80
                            RB_Novobus.Checked = True
                        Case 84
                            RB_Parallelinterface.Checked = True
                        Case Else
                            ' Same repair as mode 1. For example, 88 And &HE3 = 64, and 64 Or 16 =
                            ' 80, the Novobus byte for this mode.
                            Betriebsart = Betriebsart And &HE3 Or 16
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, Betriebsart)
                            NeedNoReset = False
                    End Select
                Case 3
                    RB_Drehzahlregelung_Lageregelung.Checked = True
                    RB_Analogeingang1.Enabled = True
                    RB_Analogeingang2.Enabled = UmdrehenVis
                    RB_Novobus.Enabled = True
                    RB_CAN_Bus.Enabled = True
                    RB_Parallelinterface.Enabled = True
                    RB_Encoder.Enabled = False
                    RB_Frequenz_Richtung.Enabled = False
                    RB_Intern.Enabled = False
                    Select Case Betriebsart
                        Case 100
                            RB_Analogeingang1.Checked = True
                        Case 104
                            RB_Analogeingang2.Checked = True
                        Case 108
                            RB_CAN_Bus.Checked = True
                        Case 112
                            RB_Novobus.Checked = True
                        Case 116
                            RB_Parallelinterface.Checked = True
                        Case Else
                            ' Same repair again. For example, 120 And &HE3 = 96, and 96 Or 16 =
                            ' 112, the Novobus byte for this mode.
                            Betriebsart = Betriebsart And &HE3 Or 16
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, Betriebsart)
                            NeedNoReset = False
                    End Select
                Case 4
                    RB_Lageregelung.Checked = True
                    RB_Analogeingang1.Enabled = False
                    RB_Analogeingang2.Enabled = False
                    RB_Novobus.Enabled = True
                    RB_CAN_Bus.Enabled = True
                    RB_Parallelinterface.Enabled = False
                    RB_Encoder.Enabled = UmdrehenVis
                    RB_Frequenz_Richtung.Enabled = UmdrehenVis
                    RB_Intern.Enabled = True
                    Select Case Betriebsart
                        Case 132
                            RB_Encoder.Checked = True
                        Case 136
                            RB_Frequenz_Richtung.Checked = True
                        ' In this mode the low two bits hold 1 or 2, so each bus or internal
                        ' source has two valid bytes. For example, 141 = 128 Or 12 Or 1 and 142 =
                        ' 128 Or 12 Or 2.
                        Case 141, 142
                            RB_Novobus.Checked = True
                        Case 145, 146
                            RB_CAN_Bus.Checked = True
                        Case 149, 150
                            RB_Intern.Checked = True

                        Case Else
                            ' Only bit 4 is cleared, then bits 0, 2 and 3 are set. For example,
                            ' 128 And &HEF = 128, and 128 Or 13 = 141, the Novobus byte with low
                            ' bits 1.
                            Betriebsart = Betriebsart And &HEF Or 13
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, Betriebsart)
                            NeedNoReset = False
                    End Select
                ' Mode 7 disables every source and accepts any low five bits without correction.
                Case 7
                    RB_Kundenspezifisch.Checked = True
                    RB_Analogeingang1.Enabled = False
                    RB_Analogeingang2.Enabled = False
                    RB_Novobus.Enabled = False
                    RB_CAN_Bus.Enabled = False
                    RB_Parallelinterface.Enabled = False
                    RB_Encoder.Enabled = False
                    RB_Frequenz_Richtung.Enabled = False
                    RB_Intern.Enabled = False
                Case Else
                    ' An unknown mode is replaced by 80, which is mode 2 with index 16, the same
                    ' combination CreateBetriebsart falls back to.
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, 80)
                    NeedNoReset = False
            End Select

        End If 'Ist Map gültig?

        ParamUpdate = NeedNoReset
        NeedNoReset = True

    End Function

    ''' <summary>
    ''' Builds the mode byte only from the checked buttons and the cached Betriebsart field, never
    ''' from the map. The low two bits kept in position mode therefore come from whichever method
    ''' last set that field.
    ''' </summary>
    Private Sub CreateBetriebsart()
        Dim MyBetriebsart As Integer

        Dim RB As RadioButton
        Dim RB_Idx As Integer
        ' Defaults used when no button in a group is checked.
        Dim Regelungsart As String = "RB_Drehzahlregelung"
        Dim Sollwert As String = "RB_Novobus"


        ' Each control in the group is converted to RadioButton, so the group must hold only radio
        ' buttons. If several are checked, the last in collection order wins.
        Dim Enm As Collections.IEnumerator = GB_Regelung.Controls.GetEnumerator
        Enm.Reset() '--- start the enumeration
        '--- loop over the list
        For RB_Idx = 0 To GB_Regelung.Controls.Count - 1
            Enm.MoveNext()
            RB = Enm.Current
            If RB.Checked Then
                Regelungsart = RB.Name
            End If
        Next RB_Idx

        ' Same scan over the setpoint group.
        Enm = GB_Sollwertvorgabe.Controls.GetEnumerator
        Enm.Reset() '--- start the enumeration
        '--- loop over the list
        For RB_Idx = 0 To GB_Sollwertvorgabe.Controls.Count - 1
            Enm.MoveNext()
            RB = Enm.Current
            If RB.Checked Then
                Sollwert = RB.Name
            End If
        Next RB_Idx

        ' Modes 1 to 3 share one index table: 4 and 8 for the two analog inputs, 12 for CAN, 16
        ' for Novobus and 20 for parallel.
        Select Case Regelungsart
            Case "RB_Drehmomentregelung", "RB_Drehzahlregelung", "RB_Drehzahlregelung_Lageregelung"

                Select Case Regelungsart
                    Case "RB_Drehmomentregelung"
                        MyBetriebsart = 1
                    Case "RB_Drehzahlregelung"
                        MyBetriebsart = 2
                    Case "RB_Drehzahlregelung_Lageregelung"
                        MyBetriebsart = 3
                End Select

                Select Case Sollwert
                    Case "RB_Analogeingang1"

                        RB_Idx = 4

                    Case "RB_Analogeingang2"

                        RB_Idx = 8
                    Case "RB_CAN_Bus"

                        RB_Idx = 12
                    Case "RB_Novobus"

                        RB_Idx = 16
                    Case "RB_Parallelinterface"
                        ' Torque mode has no parallel index, so that choice falls back to Novobus
                        ' (16). This matches ParamUpdate, which disables that button in mode 1.
                        If Regelungsart = "RB_Drehmomentregelung" Then
                            RB_Idx = 16
                        Else
                            RB_Idx = 20
                        End If
                    Case Else
                        RB_Idx = 16
                End Select

            Case "RB_Lageregelung"

                MyBetriebsart = 4
                Select Case Sollwert
                    Case "RB_Encoder"

                        RB_Idx = 4

                    Case "RB_Frequenz_Richtung"

                        RB_Idx = 8
                    Case "RB_Novobus"
                        ' Keeps the stored low two bits when they are 2 and otherwise uses 1. For
                        ' example, CAN with stored bits 2 gives (4 << 5) Or 18 = 146.
                        Select Case Betriebsart And 3
                            Case 1
                                RB_Idx = 13
                            Case 2
                                RB_Idx = 14
                            Case Else
                                RB_Idx = 13
                        End Select

                    Case "RB_CAN_Bus"
                        Select Case Betriebsart And 3
                            Case 1
                                RB_Idx = 17
                            Case 2
                                RB_Idx = 18
                            Case Else
                                RB_Idx = 17
                        End Select
                    Case "RB_Intern"
                        Select Case Betriebsart And 3
                            Case 1
                                RB_Idx = 21
                            Case 2
                                RB_Idx = 22
                            Case Else
                                RB_Idx = 21
                        End Select
                    Case Else
                        ' An unrecognised source in position mode becomes Novobus with low bits 1,
                        ' which is 141 overall.
                        RB_Idx = 13

                End Select
            Case "RB_Kundenspezifisch"
                ' Mode 7 with index 31 gives (7 << 5) Or 31 = 255, which ParamUpdate accepts
                ' unchanged.
                RB_Idx = 31
                MyBetriebsart = 7

            Case Else
                ' With no recognised mode button checked, this falls back to 80, as ParamUpdate
                ' does.
                MyBetriebsart = 2
                RB_Idx = 16
        End Select
        ' For example, Drehzahlregelung with Analogeingang1 gives (2 << 5) Or 4 = 68, which
        ' ParamUpdate decodes back to the same two buttons.
        Betriebsart = (MyBetriebsart << 5) Or RB_Idx
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, Betriebsart)
        ' Makes the next ParamUpdate return False.
        NeedNoReset = False

    End Sub

    ''' <summary>
    ''' Every selection handler rebuilds the whole byte from both groups, not just the clicked
    ''' button. Writes happen only while PageActiveFlag is set.
    ''' </summary>
    Private Sub RB_Drehmomentregelung_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Drehmomentregelung.Click
        If PageActiveFlag Then CreateBetriebsart()
    End Sub

    Private Sub RB_Drehzahlregelung_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Drehzahlregelung.Click
        If PageActiveFlag Then CreateBetriebsart()
    End Sub
    Private Sub RB_Drehzahlregelung_Lageregelung_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Drehzahlregelung_Lageregelung.Click
        If PageActiveFlag Then CreateBetriebsart()
    End Sub
    Private Sub RB_Lageregelung_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Lageregelung.Click
        If PageActiveFlag Then CreateBetriebsart()
    End Sub


    Private Sub RB_Kundenspezifisch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Kundenspezifisch.Click
        If PageActiveFlag Then CreateBetriebsart()
    End Sub

    Private Sub RB_Analogeingang1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Analogeingang1.Click
        If PageActiveFlag Then CreateBetriebsart()
    End Sub

    Private Sub RB_Analogeingang2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Analogeingang2.Click
        If PageActiveFlag Then CreateBetriebsart()
    End Sub

    Private Sub RB_Novobus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Novobus.Click
        If PageActiveFlag Then CreateBetriebsart()
    End Sub

    Private Sub RB_CAN_Bus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_CAN_Bus.Click
        If PageActiveFlag Then CreateBetriebsart()
    End Sub

    Private Sub RB_Parallelinterface_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Parallelinterface.Click
        If PageActiveFlag Then CreateBetriebsart()
    End Sub

    Private Sub RB_Encoder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Encoder.Click
        If PageActiveFlag Then CreateBetriebsart()
    End Sub

    Private Sub RB_Frequenz_Richtung_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Frequenz_Richtung.Click
        If PageActiveFlag Then CreateBetriebsart()
    End Sub

    Private Sub RB_Intern_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Intern.Click
        If PageActiveFlag Then CreateBetriebsart()
    End Sub

    ''' <summary>
    ''' Reads the three registers from MemMap at the addresses ParamActive registers and writes each
    ''' one's name, hex address and binary value as a row. It then decodes the mode byte into button
    ''' captions, prints ??? for unknown bytes and void for mode 7, and always returns True.
    ''' </summary>
    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean
        Dim PMap, FMap, BMap As C_ND30MemoryMap.T_MemoryMap

        PMap = MemMap.getMapContent(&HFF3D, C_NBMap.E_ObjSize.ND_BYTE)
        FMap = MemMap.getMapContent(&HFF05, C_NBMap.E_ObjSize.ND_BYTE)
        BMap = MemMap.getMapContent(&HFF2A, C_NBMap.E_ObjSize.ND_BYTE)

        rFile.WriteLine("<h3>" & Me.getTitle() & "</h3>")
        rFile.WriteLine("<table border=1 cellpadding=5>")
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<th>Register<th>Address<th>Value")
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & PMap.sName)
        rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(16, PMap.iAddr))
        ' Object 1 (&HFF3D) is only listed here, never decoded, on this page.
        rFile.WriteLine("<td>" & "B'" & C_ParamPage.Dic.Int2Bin(8, PMap.iContent))
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & FMap.sName)
        rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(16, FMap.iAddr))
        rFile.WriteLine("<td>" & "B'" & C_ParamPage.Dic.Int2Bin(8, FMap.iContent))
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & BMap.sName)
        rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(16, BMap.iAddr))
        rFile.WriteLine("<td>" & "B'" & C_ParamPage.Dic.Int2Bin(8, BMap.iContent))
        rFile.WriteLine("<tr><td colspan=3>")
        Dim MyBetriebsart As Integer
        ' Assigns the shared field, so a later CreateBetriebsart takes its low two bits from this
        ' report rather than from the LOCAL map.
        Betriebsart = BMap.iContent
        MyBetriebsart = C_ParamPage.Dic.My_SHLR(Betriebsart, 5)

        ' Feedback is stored but not used in the report; unlike ParamUpdate, nothing here depends
        ' on it.
        Feedback = FMap.iContent

        ' Uses the same byte values as ParamUpdate but only reports them. Nothing is corrected or
        ' written back to either map.
        Select Case MyBetriebsart
            Case 1

                rFile.WriteLine(GB_Regelung.Text & ":" & RB_Drehmomentregelung.Text)
                Select Case Betriebsart
                    Case 36

                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ":" & RB_Analogeingang1.Text & "</p>")
                    Case 40

                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ":" & RB_Analogeingang2.Text & "</p>")

                    Case 44

                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ":" & RB_CAN_Bus.Text & "</p>")

                    Case 48

                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ":" & RB_Novobus.Text & "</p>")

                    Case Else
                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ": ???" & "</p>")

                End Select
            Case 2
                rFile.WriteLine(GB_Regelung.Text & ":" & RB_Drehzahlregelung.Text)
                Select Case Betriebsart
                    Case 68

                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ":" & RB_Analogeingang1.Text & "</p>")
                    Case 72

                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ":" & RB_Analogeingang2.Text & "</p>")

                    Case 76

                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ":" & RB_CAN_Bus.Text & "</p>")

                    Case 80

                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ":" & RB_Novobus.Text & "</p>")
                    Case 84

                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ":" & RB_Parallelinterface.Text & "</p>")

                    Case Else
                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ": ???" & "</p>")

                End Select
            Case 3
                rFile.WriteLine(GB_Regelung.Text & ":" & RB_Drehzahlregelung_Lageregelung.Text)
                Select Case Betriebsart
                    Case 100

                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ":" & RB_Analogeingang1.Text & "</p>")
                    Case 104

                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ":" & RB_Analogeingang2.Text & "</p>")

                    Case 108

                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ":" & RB_CAN_Bus.Text & "</p>")

                    Case 112

                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ":" & RB_Novobus.Text & "</p>")

                    Case 116

                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ":" & RB_Parallelinterface.Text & "</p>")

                    Case Else
                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ": ???" & "</p>")

                End Select
            Case 4
                rFile.WriteLine(GB_Regelung.Text & ":" & RB_Lageregelung.Text)

                Select Case Betriebsart
                    Case 132

                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ":" & RB_Encoder.Text & "</p>")
                    Case 136

                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ":" & RB_Frequenz_Richtung.Text & "</p>")

                    ' Both low-bit variants of the Novobus, CAN and internal bytes print the same
                    ' caption, so the report does not show whether bits 1 or 2 were stored.
                    Case 141, 142

                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ":" & RB_Novobus.Text & "</p>")

                    Case 145, 146

                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ":" & RB_CAN_Bus.Text & "</p>")

                    Case 149, 150

                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ":" & RB_Intern.Text & "</p>")

                    Case Else
                        rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ": ???" & "</p>")
                End Select

            Case 7
                rFile.WriteLine(GB_Regelung.Text & ":" & RB_Kundenspezifisch.Text)
                rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ": void" & "</p>")
            Case Else
                rFile.WriteLine(GB_Regelung.Text & ": ???")
                rFile.WriteLine("<p>" & GB_Sollwertvorgabe.Text & ": ???" & "</p>")
        End Select

        rFile.WriteLine("<p></p>")
        rFile.WriteLine("</table>")
        Return True

    End Function
End Class
