''' <summary>
''' Shows and edits fourteen pointer registers whose values are addresses; a value in 65084..65091
''' places that pointer's object into one of eight byte slots, drawn as three label columns (byte,
''' value, MSB/LSB). ParamActive lays out the LOCAL map as the configuration byte at index 1, the
''' pointers at indices 2..15 and one further word at index 16. ParamUpdate reads them back, makes
''' word pointers even, resolves double use of a byte in pointer order and redraws every slot. The
''' drag-and-drop, double-click, context-menu and radio-button handlers only write the map, setting
''' displaced pointers back to fixed defaults; the labels are redrawn only by ParamUpdate. Bit
''' &amp;H40 of the configuration byte mirrors the slot order, and FormatHTML prints the same
''' registers from a memory map.
''' </summary>
Public Class ParamCANBusRPDO
    Inherits C_ParamPage

    ''' <summary>
    ''' Configuration byte from map index 1; bit &amp;H40 set means big-endian slot order. The
    ''' radio-button handler builds its new value from this copy, and FormatHTML overwrites it with
    ''' memory-map content.
    ''' </summary>
    Private m_iCANCfg As Integer
    ''' <summary>
    ''' Word from map index 16; when it equals &amp;H1F0, pointer 1 is handled as a word and
    ''' pointers 1, 4 and 5 are shown under alternative names.
    ''' </summary>
    Private m_iFrg512us As Integer
    ''' <summary>
    ''' Pointer i holds the value of map index i+2 and belongs to LV_Pnt item i; it is refreshed
    ''' only in ParamUpdate, so the drop handler compares against values from the last update.
    ''' </summary>
    Private m_iPointers(13) As Integer

    ''' <summary>
    ''' Value that ResetToDefaultValue writes back to pointer i; none of the fourteen lies in
    ''' 65084..65091, so a reset pointer drops out of the byte slots.
    ''' </summary>
    Private m_iDefaultValues() As Integer = New Integer() {65120, 496, 65523, 0, 65270, 490, 65034, 0, 65334, 65118, 65274, 65274, 65274, 65120}
    ''' <summary>
    ''' Byte, value and MSB/LSB labels indexed by their own Tag, filled by ParamInit; a value
    ''' label's Tag holds its slot number while free and the occupying object's dictionary address
    ''' while used.
    ''' </summary>
    Private LB_ByteAll(8) As Label
    Private LB_ValueAll(8) As Label
    Private LB_HighLowAll(8) As Label
    ''' <summary>
    ''' Slot 0..7 that pointer i was drawn into, already mirrored for little endian, or -1 when its
    ''' value is outside 65084..65091.
    ''' </summary>
    Private m_iSearchResult(13) As Integer

    ''' <summary>
    ''' Occupancy of the high and low byte of each of four CAN inputs; cleared at the start of every
    ''' ParamUpdate pass and set by CheckDoubleProbability, so the lower pointer index keeps a byte
    ''' that two pointers claim.
    ''' </summary>
    Private CanInp1HBelegt As Boolean = False
    Private CanInp2HBelegt As Boolean = False
    Private CanInp3HBelegt As Boolean = False
    Private CanInp4HBelegt As Boolean = False
    Private CanInp1LBelegt As Boolean = False
    Private CanInp2LBelegt As Boolean = False
    Private CanInp3LBelegt As Boolean = False
    Private CanInp4LBelegt As Boolean = False

    ''' <summary>
    ''' Slot of the byte label last right-clicked, consumed by FreeByteMenu_Click; -1 means no slot
    ''' is pending.
    ''' </summary>
    Private m_iBytePoupup As Integer = -1

    ''' <summary>
    ''' ParamInit must follow InitializeComponent because it walks Me.Controls and the LV_Pnt items
    ''' created there and registers their names with Dic.
    ''' </summary>
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        ParamInit()
    End Sub

#Region "C_ParamPage Members"

    ''' <summary>
    ''' Layout: index 1 is the configuration byte, 2..15 the fourteen pointers in LV_Pnt order, 16
    ''' the word read into m_iFrg512us; the pointer order must match m_iDefaultValues, the
    ''' hard-coded indices in the drop handler and the tP list in FormatHTML.
    ''' </summary>
    Public Overrides Sub ParamActive()
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 16)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFF11, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFF24, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFF12, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &HFEB2, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, &HFEB6, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, &HFEB0, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, &HFECC, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 8, &HFEC2, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 9, &HFEA6, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 10, &HFEBA, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 11, &HFEBC, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 12, &HFEA8, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 13, &HFEAA, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 14, &HFEC4, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 15, &HFEBE, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 16, &HFEAE, C_NBMap.E_ObjSize.ND_WORD)
        MyBase.ParamActive()
    End Sub

    ''' <summary>
    ''' Rebuilds the slot view from the map and does nothing when the map is not valid; returns the
    ''' inherited NeedNoReset flag and then sets it back to True.
    ''' </summary>
    Public Overrides Function ParamUpdate() As Boolean

        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim iPntrType As Integer


        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            m_iCANCfg = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iFrg512us = Map.getData(C_NBMap.E_MainIndex.LOCAL, 16)

            If ((m_iCANCfg And &H40) <> 0) Then
                RB_BigEndian.Checked = True
            Else
                RB_LittleEndian.Checked = True
            End If

            ' Occupancy is recomputed from scratch on each pass, in pointer index order.
            CanInp1HBelegt = False
            CanInp2HBelegt = False
            CanInp3HBelegt = False
            CanInp4HBelegt = False
            CanInp1LBelegt = False
            CanInp2LBelegt = False
            CanInp3LBelegt = False
            CanInp4LBelegt = False


            For i = 0 To 13
                m_iPointers(i) = Map.getData(C_NBMap.E_MainIndex.LOCAL, i + 2)
                ' Display name is the item text without its first character, the same string
                ' ItemDrag sends, so the drop handler's names match these texts.
                Dim sObjText As String = LV_Pnt.Items(i).Text.Substring(1)


                '######  Anzahl der vom Messsignal benützten Bytes ermitteln und zulässige Adresse überprüfen

                Select Case i
                    ' Pointers 0 and 2 always occupy a single byte.
                    Case 0
                        iPntrType = 8
                    Case 2
                        iPntrType = 8
                    Case 1
                        ' Pointer 1 is a word with the name "ps-v0" only when m_iFrg512us is
                        ' &H1F0; otherwise it is a byte under its list name.
                        If m_iFrg512us = &H1F0 Then
                            iPntrType = 16
                            sObjText = "ps-v0"
                            ' Pointeradresse überprüfen
                            If m_iPointers(i) Mod 2 <> 0 Then
                                k = m_iPointers(i)
                                Map.setData(C_NBMap.E_MainIndex.LOCAL, (i + 2), k - 1)
                                m_iPointers(i) = k - 1
                            End If
                        Else
                            iPntrType = 8
                        End If
                    Case Else
                        iPntrType = 16
                        ' Pointeradresse überprüfen
                        If m_iPointers(i) Mod 2 <> 0 Then
                            k = m_iPointers(i)
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, (i + 2), k - 1)
                            m_iPointers(i) = k - 1
                        End If

                        ' Pointers 4 and 5 keep word size but change their shown name when
                        ' m_iFrg512us is &H1F0.
                        If i = 4 And m_iFrg512us = &H1F0 Then
                            sObjText = "ps-Lage"
                        End If
                        If i = 5 And m_iFrg512us = &H1F0 Then
                            sObjText = "ps-Umdr"
                        End If

                End Select

                ' prüfen, ob CAN-Pointeradresse schon einmal eingetragen wurde
                CheckDoubleProbability(i, iPntrType)


                ' in Abhängigkeit vom Pointerinhalt diesen dem LB_ValueAll() [0...7] zuordnen
                Select Case m_iPointers(i)
                    Case 65084
                        m_iSearchResult(i) = 0
                    Case 65085
                        m_iSearchResult(i) = 1
                    Case 65086
                        m_iSearchResult(i) = 2
                    Case 65087
                        m_iSearchResult(i) = 3
                    Case 65088
                        m_iSearchResult(i) = 4
                    Case 65089
                        m_iSearchResult(i) = 5
                    Case 65090
                        m_iSearchResult(i) = 6
                    Case 65091
                        m_iSearchResult(i) = 7
                    Case Else
                        m_iSearchResult(i) = -1
                End Select


                ' Little endian mirrors the slot, e.g. 65084 gives 0 and then 7, the inverse of
                ' the drop handler's &HFE43 minus slot.
                If (m_iSearchResult(i) <> -1) And RB_LittleEndian.Checked = True Then
                    k = m_iSearchResult(i)
                    m_iSearchResult(i) = 7 - k
                End If

                If (m_iSearchResult(i) > -1) Then
                    ' A word fills two slots, MSB at the found slot. Because word addresses are
                    ' even, big endian puts the MSB on an even slot with the LSB at slot+1 ≤ 7,
                    ' and little endian yields an odd slot (65084 → 7) with the LSB at slot-1 ≥ 0.
                    If iPntrType = 16 Then
                        LB_ValueAll(m_iSearchResult(i)).Text = sObjText
                        LB_HighLowAll(m_iSearchResult(i)).Text = "MSB"
                        ' The Tag takes the object's dictionary address so ResetCorrespondingByte
                        ' can find the pointer and the loop below can spot the object at an older
                        ' position.
                        LB_ValueAll(m_iSearchResult(i)).Tag = LV_Pnt.Items(i).Tag
                        If RB_BigEndian.Checked Then
                            LB_ValueAll(m_iSearchResult(i) + 1).Text = sObjText
                            LB_HighLowAll(m_iSearchResult(i) + 1).Text = "LSB"
                            LB_ValueAll(m_iSearchResult(i) + 1).Tag = LV_Pnt.Items(i).Tag

                            ' Clears every other slot still tagged with this object from a
                            ' previous position and gives it back its slot number as Tag.
                            For j = 0 To 7
                                If CInt(LB_ValueAll(j).Tag) = CInt(LV_Pnt.Items(i).Tag) And j <> m_iSearchResult(i) And j <> m_iSearchResult(i) + 1 Then
                                    LB_ValueAll(j).Text = String.Empty
                                    LB_ValueAll(j).Tag = j
                                    LB_HighLowAll(j).Text = String.Empty
                                End If
                            Next j

                        Else
                            LB_ValueAll(m_iSearchResult(i) - 1).Text = sObjText
                            LB_HighLowAll(m_iSearchResult(i) - 1).Text = "LSB"
                            LB_ValueAll(m_iSearchResult(i) - 1).Tag = LV_Pnt.Items(i).Tag

                            For j = 0 To 7
                                If CInt(LB_ValueAll(j).Tag) = CInt(LV_Pnt.Items(i).Tag) And j <> m_iSearchResult(i) And j <> m_iSearchResult(i) - 1 Then
                                    LB_ValueAll(j).Text = String.Empty
                                    LB_ValueAll(j).Tag = j
                                    LB_HighLowAll(j).Text = String.Empty
                                End If
                            Next j
                        End If
                    Else
                        ' A byte object fills one slot, marked "---" instead of MSB/LSB, and any
                        ' other slot holding this object is cleared.
                        LB_ValueAll(m_iSearchResult(i)).Text = sObjText
                        LB_HighLowAll(m_iSearchResult(i)).Text = "---"
                        LB_ValueAll(m_iSearchResult(i)).Tag = LV_Pnt.Items(i).Tag
                        For j = 0 To 7
                            If CInt(LB_ValueAll(j).Tag) = CInt(LV_Pnt.Items(i).Tag) And j <> m_iSearchResult(i) Then
                                LB_ValueAll(j).Text = String.Empty
                                LB_ValueAll(j).Tag = j
                                LB_HighLowAll(j).Text = String.Empty
                            End If
                        Next j
                    End If

                Else
                    ' Pointer outside the CAN range: remove its name from any slot, matched by
                    ' text, since no tagged position is known.
                    Select Case i
                        Case 0, 2, 3, 6, 7, 8, 9, 10, 11, 12, 13
                            For j = 0 To 7
                                If LB_ValueAll(j).Text = sObjText Then
                                    LB_ValueAll(j).Text = String.Empty
                                    LB_ValueAll(j).Tag = j
                                    LB_HighLowAll(j).Text = String.Empty
                                End If
                            Next j
                        ' Pointers 1, 4 and 5 clear both of their possible names because the name
                        ' drawn depended on m_iFrg512us at that time.
                        Case 1
                            For j = 0 To 7
                                If LB_ValueAll(j).Text = "AnOut2" Or LB_ValueAll(j).Text = "ps-v0" Then
                                    LB_ValueAll(j).Text = String.Empty
                                    LB_ValueAll(j).Tag = j
                                    LB_HighLowAll(j).Text = String.Empty
                                End If
                            Next j

                        Case 4
                            For j = 0 To 7
                                If LB_ValueAll(j).Text = "FILage" Or LB_ValueAll(j).Text = "ps-Lage" Then
                                    LB_ValueAll(j).Text = String.Empty
                                    LB_ValueAll(j).Tag = j
                                    LB_HighLowAll(j).Text = String.Empty
                                End If
                            Next j

                        Case 5
                            For j = 0 To 7
                                If LB_ValueAll(j).Text = "FIUmdr" Or LB_ValueAll(j).Text = "ps-Umdr" Then
                                    LB_ValueAll(j).Text = String.Empty
                                    LB_ValueAll(j).Tag = j
                                    LB_HighLowAll(j).Text = String.Empty
                                End If
                            Next j
                    End Select
                End If

            Next i

        End If
        ' Returns the flag as it stood, then re-arms it to True.
        ParamUpdate = NeedNoReset
        NeedNoReset = True
    End Function

    ''' <summary>
    ''' Array positions come from each label's Tag, so designer Tags must be integers 0..8. Each
    ''' LV_Pnt item is registered with the dictionary by its full text, and the returned address is
    ''' stored in the item's Tag; ResetCorrespondingByte later matches it against Map.getAddr.
    ''' </summary>
    Private Sub ParamInit()
        Dim c As Control
        Dim i As Integer
        Dim lb As Label
        Dim sText As String

        'Listen der Labelzwischenspeicher aufbauen
        'Byte[] - Spalte
        'Wert - Spalte
        'MSB/LSB[] - Spalte
        For Each c In Me.Controls
            ' A control is sorted into a column by the substring in its name.
            If (c.Name.IndexOf("LB_Byte") > -1) Then
                lb = CType(c, Label)
                i = CType(lb.Tag, Integer)
                LB_ByteAll(i) = lb
            End If

            If (c.Name.IndexOf("LB_Value") > -1) Then
                lb = CType(c, Label)
                i = CType(lb.Tag, Integer)
                LB_ValueAll(i) = lb
            End If

            If (c.Name.IndexOf("LB_HighLow") > -1) Then
                lb = CType(c, Label)
                i = CType(lb.Tag, Integer)
                LB_HighLowAll(i) = lb
            End If
        Next c


        'Adressen Initialisieren
        For i = 0 To 13
            sText = LV_Pnt.Items(i).Text
            LV_Pnt.Items(i).Tag = Dic.RegisterByName(sText, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Adress
        Next i

    End Sub

    ''' <summary>
    ''' Claims the CAN input bytes a pointer covers, in call order; a pointer that finds its byte
    ''' already claimed is written back to its default. Example: byte pointer 0 at 65085 claims 1L,
    ''' so a later word pointer at 65084 finds 1L taken and is reset.
    ''' </summary>
    Private Sub CheckDoubleProbability(ByVal iIndexPntr As Integer, ByVal iPntrType As Integer)

        Select Case iPntrType
            ' A byte pointer claims only its own byte.
            Case 8          ' Type byte
                Select Case m_iPointers(iIndexPntr)
                    Case 65084  ' Can Inp1 H
                        If CanInp1HBelegt = False Then
                            CanInp1HBelegt = True
                        Else
                            ResetToDefaultValue(iIndexPntr)
                        End If
                    Case 65085  ' Can Inp1 L
                        If CanInp1LBelegt = False Then
                            CanInp1LBelegt = True
                        Else
                            ResetToDefaultValue(iIndexPntr)
                        End If
                    Case 65086  ' Can Inp2 H
                        If CanInp2HBelegt = False Then
                            CanInp2HBelegt = True
                        Else
                            ResetToDefaultValue(iIndexPntr)
                        End If
                    Case 65087  ' Can Inp2 L
                        If CanInp2LBelegt = False Then
                            CanInp2LBelegt = True
                        Else
                            ResetToDefaultValue(iIndexPntr)
                        End If
                    Case 65088  ' Can Inp3 H
                        If CanInp3HBelegt = False Then
                            CanInp3HBelegt = True
                        Else
                            ResetToDefaultValue(iIndexPntr)
                        End If
                    Case 65089  ' Can Inp3 L
                        If CanInp3LBelegt = False Then
                            CanInp3LBelegt = True
                        Else
                            ResetToDefaultValue(iIndexPntr)
                        End If
                    Case 65090  ' Can Inp4 H
                        If CanInp4HBelegt = False Then
                            CanInp4HBelegt = True
                        Else
                            ResetToDefaultValue(iIndexPntr)
                        End If
                    Case 65091  ' Can Inp4 L
                        If CanInp4LBelegt = False Then
                            CanInp4LBelegt = True
                        Else
                            ResetToDefaultValue(iIndexPntr)
                        End If
                End Select

            ' A word claims the H and L byte of one input and is handled only at the even H
            ' addresses; ParamUpdate rounds odd word addresses down before this call, so the empty
            ' L cases are not reached from there.
            Case 16         ' Type Word reserviert das Byte H und L
                Select Case m_iPointers(iIndexPntr)
                    Case 65084  ' Can Inp1 H
                        If CanInp1HBelegt = True Or CanInp1LBelegt = True Then
                            ResetToDefaultValue(iIndexPntr)
                        Else
                            CanInp1HBelegt = True
                            CanInp1LBelegt = True
                        End If
                    Case 65085  ' Can Inp1 L

                    Case 65086  ' Can Inp2 H
                        If CanInp2HBelegt = True Or CanInp2LBelegt = True Then
                            ResetToDefaultValue(iIndexPntr)
                        Else
                            CanInp2HBelegt = True
                            CanInp2LBelegt = True
                        End If
                    Case 65087  ' Can Inp2 L

                    Case 65088  ' Can Inp3 H
                        If CanInp3HBelegt = True Or CanInp3LBelegt = True Then
                            ResetToDefaultValue(iIndexPntr)
                        Else
                            CanInp3HBelegt = True
                            CanInp3LBelegt = True
                        End If
                    Case 65089  ' Can Inp3 L

                    Case 65090  ' Can Inp4 H
                        If CanInp4HBelegt = True Or CanInp4LBelegt = True Then
                            ResetToDefaultValue(iIndexPntr)
                        Else
                            CanInp4HBelegt = True
                            CanInp4LBelegt = True
                        End If
                    Case 65091  ' Can Inp4 L

                End Select

        End Select
    End Sub

    ''' <summary>
    ''' Map index is the pointer index plus 2; m_iPointers and the labels keep their old state until
    ''' ParamUpdate reads the map again.
    ''' </summary>
    Private Sub ResetToDefaultValue(ByVal iPntIndex As Integer)
        Map.setData(C_NBMap.E_MainIndex.LOCAL, (iPntIndex + 2), m_iDefaultValues(iPntIndex))
    End Sub

    ''' <summary>
    ''' Uses the value label's Tag, the occupying object's dictionary address, and resets every
    ''' pointer whose map address equals it; both slots of a word share that Tag, so freeing either
    ''' one resets the word.
    ''' </summary>
    Private Sub ResetCorrespondingByte(ByVal iByteNr As Integer)
        Dim iAdresse As Integer
        Dim i As Integer
        iAdresse = CType(LB_ValueAll(iByteNr).Tag, Integer)
        For i = 0 To 13
            If Map.getAddr(C_NBMap.E_MainIndex.LOCAL, (i + 2)) = iAdresse Then
                ResetToDefaultValue(i)
            End If
        Next i
    End Sub


#End Region

    ''' <summary>
    ''' Only the first selected item is dragged, as its text without the first character.
    ''' </summary>
    Private Sub LV_Pnt_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles LV_Pnt.ItemDrag
        If (PageActiveFlag) Then
            ' das Label soll beweglich sein
            LV_Pnt.DoDragDrop(LV_Pnt.SelectedItems(0).Text.Substring(1), DragDropEffects.Copy Or DragDropEffects.Move)
        End If
    End Sub

    ''' <summary>
    ''' Only text payloads are accepted, with Copy, one of the effects ItemDrag allows.
    ''' </summary>
    Private Sub LB_AllByte_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LB_Byte6.DragEnter, LB_Byte5.DragEnter, LB_Byte4.DragEnter, LB_Byte3.DragEnter, LB_Byte2.DragEnter, LB_Byte1.DragEnter, LB_Byte0.DragEnter, LB_Byte7.DragEnter
        If (PageActiveFlag) Then
            If e.Data.GetDataPresent(DataFormats.Text) Then
                e.Effect = DragDropEffects.Copy
            Else
                e.Effect = DragDropEffects.None
            End If
        End If
    End Sub

    Private Sub LB_AllByte_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LB_Byte6.DragDrop, LB_Byte5.DragDrop, LB_Byte4.DragDrop, LB_Byte3.DragDrop, LB_Byte2.DragDrop, LB_Byte1.DragDrop, LB_Byte0.DragDrop, LB_Byte7.DragDrop

        Dim j As Integer
        Dim iTmpPntPos As Integer
        Dim sObjText As String
        Dim iAnzInputs As Integer
        Dim iIndex As Integer

        If (PageActiveFlag = True) Then
            iTmpPntPos = -1
            Dim iSameObjReset() As Integer = {-1, -1}

            ' The target label's Tag is the slot number 0..7.
            iTmpPntPos = CInt(CType(sender, Label).Tag)
            sObjText = e.Data.GetData(DataFormats.Text).ToString

            ' Slot to address: big endian slot 2 gives &HFE3E (65086); little endian slot 2 gives
            ' &HFE43 - 2 = 65089, which ParamUpdate maps back to 7 - 5 = 2.
            If iTmpPntPos > -1 Then
                If RB_BigEndian.Checked Then
                    iAnzInputs = &HFE3C + iTmpPntPos
                Else
                    iAnzInputs = &HFE43 - iTmpPntPos
                End If
            Else
                iAnzInputs = 0
            End If


            '##### Kann Input-Adresse in das Pointerregister eingetragen werden #####
            Select Case sObjText
                ' Byte objects: AnOut1 goes to map index 2 and CANControl to map index 4, and only
                ' the exact address is claimed.
                Case "AnOut1", "CANControl"
                    If sObjText = "AnOut1" Then
                        iIndex = 0
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, iAnzInputs)
                    Else
                        iIndex = 2
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, iAnzInputs)
                    End If
                    iSameObjReset(0) = iAnzInputs
                    iSameObjReset(1) = -1

                Case "AnOut2"
                    iIndex = 1

                    ' AnOut2 follows the same rule as ParamUpdate: a rounded, two-byte word only
                    ' when m_iFrg512us is &H1F0.
                    If m_iFrg512us = &H1F0 Then
                        If (iAnzInputs Mod 2) <> 0 Then
                            iAnzInputs = iAnzInputs - 1
                        End If
                        iSameObjReset(0) = iAnzInputs
                        iSameObjReset(1) = iAnzInputs + 1
                    Else
                        iSameObjReset(0) = iAnzInputs
                        iSameObjReset(1) = -1
                    End If
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, iAnzInputs)

                Case Else
                    ' All other objects are words: rounded down to even and claiming both bytes,
                    ' e.g. big endian slot 3 gives 65087, then 65086, claiming 65086 and 65087.
                    If (iAnzInputs Mod 2) <> 0 Then
                        iAnzInputs = iAnzInputs - 1
                    End If
                    iSameObjReset(0) = iAnzInputs
                    iSameObjReset(1) = iAnzInputs + 1

                    ' Each name writes map index iIndex + 2, the order set in ParamActive.
                    Select Case sObjText
                        Case "FForward"
                            iIndex = 3
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, iAnzInputs)
                        Case "FILage"
                            iIndex = 4
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, iAnzInputs)
                        Case "FIUmdr"
                            iIndex = 5
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 7, iAnzInputs)
                        Case "GPO"
                            iIndex = 6
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 8, iAnzInputs)
                        Case "LageSollExt"
                            iIndex = 7
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 9, iAnzInputs)
                        Case "mMax"
                            iIndex = 8
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 10, iAnzInputs)
                        Case "mSoll"
                            iIndex = 9
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 11, iAnzInputs)
                        Case "Rampe+"
                            iIndex = 10
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 12, iAnzInputs)
                        Case "Rampe-"
                            iIndex = 11
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 13, iAnzInputs)
                        Case "SchRampe"
                            iIndex = 12
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 14, iAnzInputs)
                        Case "Sollwert"
                            iIndex = 13
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 15, iAnzInputs)
                    End Select

            End Select

            ' Every other pointer whose last-read value equals a claimed address is reset to its
            ' default; the dropped pointer itself is skipped through iIndex.
            For j = 0 To 13
                If (m_iPointers(j) = iSameObjReset(0) Or m_iPointers(j) = iSameObjReset(1)) And j <> iIndex Then
                    ResetToDefaultValue(j)
                End If
            Next j

        End If
    End Sub

    Private Sub RB_BigLittleEndian_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_BigEndian.Click _
                                                        , RB_LittleEndian.Click
        If (PageActiveFlag) Then
            If RB_BigEndian.Checked = True Then
                ' Other bits come from m_iCANCfg as last read; &HFFFFFFBF clears only bit &H40.
                ' The radio's Checked state already reflects the click here.
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, m_iCANCfg Or &H40)
            Else
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, m_iCANCfg And &HFFFFFFBF)
            End If
        End If
    End Sub

    Private Sub LB_ByteAll_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB_Byte0.DoubleClick, LB_Byte1.DoubleClick, LB_Byte2.DoubleClick, LB_Byte3.DoubleClick, LB_Byte4.DoubleClick _
                                                        , LB_Byte5.DoubleClick, LB_Byte6.DoubleClick, LB_Byte7.DoubleClick
        Dim tmpTag As Integer
        If (PageActiveFlag) Then
            ' Double-click frees the object in this slot.
            tmpTag = CInt(CType(sender, Label).Tag)
            ResetCorrespondingByte(tmpTag)
        End If
    End Sub

    Private Sub LB_ByteAll_Mousedown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LB_Byte0.MouseDown, LB_Byte1.MouseDown, LB_Byte2.MouseDown, LB_Byte3.MouseDown _
          , LB_Byte4.MouseDown, LB_Byte5.MouseDown, LB_Byte6.MouseDown, LB_Byte7.MouseDown

        If (PageActiveFlag) Then
            If e.Button = MouseButtons.Right Then
                ' Only the right button records a slot, for FreeByteMenu_Click.
                m_iBytePoupup = CInt(CType(sender, Label).Tag)
            End If
        End If

    End Sub

    Private Sub FreeByteMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FreeByteMenu.Click
        If (PageActiveFlag) Then
            ' Acts only on a slot recorded by a right-click, then clears the record so a second
            ' menu click does nothing.
            If m_iBytePoupup >= 0 And m_iBytePoupup <= 7 Then
                ResetCorrespondingByte(m_iBytePoupup)
                m_iBytePoupup = -1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads from MemMap rather than Map, with tP(0..13) in the same order as map indices 2..15,
    ''' and writes one HTML table; always returns True.
    ''' </summary>
    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean
        Dim bFound As Boolean
        Dim i As Integer
        ' The four even addresses where word pointers start, one per CAN input.
        Dim aiAddr() As Integer = {&HFE3C, &HFE3E, &HFE40, &HFE42}
        Dim iDigInNr As Integer

        Dim tICfg As C_ND30MemoryMap.T_MemoryMap
        Dim tP(13) As C_ND30MemoryMap.T_MemoryMap

        tICfg = MemMap.getMapContent(&HFF11, C_NBMap.E_ObjSize.ND_BYTE)
        tP(0) = MemMap.getMapContent(&HFF24, C_NBMap.E_ObjSize.ND_WORD)
        tP(1) = MemMap.getMapContent(&HFF12, C_NBMap.E_ObjSize.ND_WORD)
        tP(2) = MemMap.getMapContent(&HFEB2, C_NBMap.E_ObjSize.ND_WORD)
        tP(3) = MemMap.getMapContent(&HFEB6, C_NBMap.E_ObjSize.ND_WORD)
        tP(4) = MemMap.getMapContent(&HFEB0, C_NBMap.E_ObjSize.ND_WORD)
        tP(5) = MemMap.getMapContent(&HFECC, C_NBMap.E_ObjSize.ND_WORD)
        tP(6) = MemMap.getMapContent(&HFEC2, C_NBMap.E_ObjSize.ND_WORD)
        tP(7) = MemMap.getMapContent(&HFEA6, C_NBMap.E_ObjSize.ND_WORD)
        tP(8) = MemMap.getMapContent(&HFEBA, C_NBMap.E_ObjSize.ND_WORD)
        tP(9) = MemMap.getMapContent(&HFEBC, C_NBMap.E_ObjSize.ND_WORD)
        tP(10) = MemMap.getMapContent(&HFEA8, C_NBMap.E_ObjSize.ND_WORD)
        tP(11) = MemMap.getMapContent(&HFEAA, C_NBMap.E_ObjSize.ND_WORD)
        tP(12) = MemMap.getMapContent(&HFEC4, C_NBMap.E_ObjSize.ND_WORD)
        tP(13) = MemMap.getMapContent(&HFEBE, C_NBMap.E_ObjSize.ND_WORD)


        '#######################
        '#### Eigenschaftstabelle
        rFile.WriteLine("<h3>" & getTitle() & "</h3>")
        rFile.WriteLine("<table border=1 cellpadding=5>")

        rFile.WriteLine("<tr>")
        rFile.WriteLine("<th>Register<th>Address<th>Value")

        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & tICfg.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, tICfg.iAddr))
        rFile.WriteLine("<td>B'" & Dic.Int2Bin(8, tICfg.iContent))

        ' Only pointers whose content equals one of the four even addresses get a row, so a byte
        ' pointer on an odd address is listed neither here nor in the input lines below.
        For i = 0 To 13
            Select Case tP(i).iContent
                Case &HFE3C, &HFE3E, &HFE40, &HFE42
                    rFile.WriteLine("<tr>")
                    rFile.WriteLine("<td>" & tP(i).sName)
                    rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, tP(i).iAddr))
                    rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, tP(i).iContent))

            End Select
        Next i

        '### CAN Konfiguration
        rFile.WriteLine("<tr><td colspan=3>")
        ' Overwrites the page's configuration copy with the memory-map content, which the
        ' radio-button handler later builds on.
        m_iCANCfg = tICfg.iContent
        If (m_iCANCfg And &H40) <> 0 Then
            rFile.WriteLine("<p>" & GB_ByteOrder.Text & " : " & RB_BigEndian.Text & "</p>")
        Else
            rFile.WriteLine("<p>" & GB_ByteOrder.Text & " : " & RB_LittleEndian.Text & "</p>")
        End If


        Dim sINP As String = String.Empty

        ' For each input, lists the names of pointers at its even address, comma-separated, or " -
        ' " when none; e.g. tP(3) and tP(7) both at &HFE3E give "CANinput2 : " followed by both
        ' names.
        For iDigInNr = 0 To 3

            sINP = "<p>CANinput" & (iDigInNr + 1).ToString("0") & " : "
            bFound = False
            For i = 0 To 13
                If tP(i).iContent = aiAddr(iDigInNr) Then
                    If bFound Then
                        sINP = sINP & ", "
                    End If
                    sINP = sINP & tP(i).sName
                    bFound = True
                End If
            Next i
            If Not bFound Then
                sINP = sINP & " - "
            End If
            sINP = sINP & "</p>"
            rFile.WriteLine(sINP)
        Next iDigInNr


        ' The byte-order and input paragraphs all sit in the single colspan cell opened above, and
        ' the table is closed after them.
        rFile.WriteLine("<p></p>")
        rFile.WriteLine("</table>")

        Return True
    End Function


End Class
