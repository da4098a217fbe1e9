' Edits a CAN transmit telegram of up to eight byte slots, each naming a register byte in the
' &HFE00 to &HFFFF range, plus a configuration byte holding a send bit, a length field and a
' special-mode bit. ParamActive binds ten local map entries, and ParamUpdate reads them back to
' repaint the labels and the MSB/LSB combos. Drag-and-drop from the register list, the checkbox,
' the length spinner and the combos write changes back into the same map. The handlers rely on
' m_iCANCfg, m_iCANSlaveBit8 and m_iCANSlaveB as last cached by ParamUpdate or FormatHTML, and
' they do nothing while PageActiveFlag is False. FormatHTML renders the same layout from a memory
' map as an HTML table.
Partial Public Class ParamCANBusTPDO
    Inherits C_ParamPage

#Region "Definitions"

#Region "Members"

#End Region

#End Region

#Region "Functions"

    ''' <summary>
    ''' Binds the page's local map before the base activation runs. Entries 1 to 8 are the slot
    ''' bytes, 9 is the configuration byte and 10 holds one flag bit per slot.
    ''' </summary>
    Public Overrides Sub ParamActive()
        Me.ListViewRefresh()

        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 10)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFF09, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFF0A, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFF0B, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &HFF0C, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, &HFF0D, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, &HFF0E, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, &HFF0F, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 8, &HFF10, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 9, &HFF11, C_NBMap.E_ObjSize.ND_BYTE)
        ' Entry 10 is bound as a flag object. Bit n of it chooses high byte &HFF (set) or &HFE
        ' (clear) for slot n, as ParamUpdate and the drop handler use it.
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 10, &HFF08, C_NBMap.E_ObjSize.ND_FLAG)
        MyBase.ParamActive()
    End Sub

    ''' <summary>
    ''' Repaints the page from the local map and returns NeedNoReset as it was on entry. The combo
    ''' texts are left untouched while a list is open, so a pending user choice is not overwritten.
    ''' </summary>
    Public Overrides Function ParamUpdate() As Boolean
        Dim index, value, len As Integer
        Dim nbackup As Boolean

        ' A list that is closed again holds no pending user choice, so the texts set below do not write.
        For index = 0 To 7
            If Not CB_HighLowAll(index).DroppedDown Then m_bBeforeDropDown(index) = False
        Next
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            m_iCANCfg = Map.getData(C_NBMap.E_MainIndex.LOCAL, 9)
            m_iCANSlaveBit8 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 10)

            ' Bit 7 of the configuration byte disables the whole page.
            If m_iCANCfg And &H80 Then  'Special mode active -> Controller in special mode
                Me.Enabled = False
            Else
                Me.Enabled = True
            End If

            ' Length field, 0 to 15. The write-back stores it as len * 4, and the mask &HC3 keeps
            ' bits 0, 1, 6 and 7.
            len = &HF And Dic.My_SHLR(m_iCANCfg, 2)
            ' A length over 8 is clamped and written back. For example, a field of 9 with
            ' configuration &H26 is stored as (&H26 And &HC3) Or 32 = &H22.
            If len > 8 Then
                len = 8
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 9, (m_iCANCfg And &HC3) Or (len * 4)) ' change param data
            End If
            ' Setting the spinner raises its ValueChanged event. That handler writes nothing here
            ' because the value equals the stored field.
            NUD_TelegramLength.Value = len

            ' Bit 1 is the send bit. While it is set, slots at or beyond the length are blanked
            ' and disabled; while it is clear, all eight are.
            If m_iCANCfg And &H2 Then
                CB_SendIstTele.Checked = True
                NUD_TelegramLength.Enabled = True
                If NUD_TelegramLength.Value < 8 Then
                    For index = NUD_TelegramLength.Value To 7
                        LB_ByteAll(index).Enabled = False
                        LB_AddrNameAll(index).Enabled = False
                        LB_AddrNameAll(index).Text = String.Empty
                        CB_HighLowAll(index).Text = String.Empty
                        CB_HighLowAll(index).Enabled = False
                    Next
                    ' A length of 0 leaves no slot to resolve.
                    If NUD_TelegramLength.Value = &H0 Then GoTo UpdateEnd
                End If
            Else
                CB_SendIstTele.Checked = False
                NUD_TelegramLength.Enabled = False
                For index = 0 To 7
                    LB_ByteAll(index).Enabled = False
                    LB_AddrNameAll(index).Enabled = False
                    LB_AddrNameAll(index).Text = String.Empty
                    CB_HighLowAll(index).Text = String.Empty
                    CB_HighLowAll(index).Enabled = False
                Next
                GoTo UpdateEnd
            End If

            Dim foundReg, foundPrev As C_Dictionary.RegisterDefinition
            For index = 0 To CInt(NUD_TelegramLength.Value) - 1
                LB_ByteAll(index).Enabled = True
                LB_AddrNameAll(index).Enabled = True
                ' Only the low byte of a slot is kept. The high byte comes from the flag bits.
                m_iCANSlaveB(index) = (Map.getData(C_NBMap.E_MainIndex.LOCAL, index + 1) And &HFF)
                ' Slot 2 holding &H34 with flag bit value 4 set resolves to &HFF34; with that bit
                ' clear it resolves to &HFE34.
                If m_iCANSlaveBit8 And (2 ^ index) Then
                    value = &HFF00 + m_iCANSlaveB(index)
                Else
                    value = &HFE00 + m_iCANSlaveB(index)
                End If
                foundReg = Dic.RegisterByAddress(value, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.ALL)
                ' A name of "---" is treated as "no register at this address".
                If foundReg.Name = "---" Then   'Maybe this is MSB of 16bit register
                    foundPrev = Dic.RegisterByAddress(value - 1, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.ALL)
                    ' The address one below the slot is tried next. If it belongs to a 16-bit
                    ' register, the slot is that register's second byte and is shown as LSB.
                    If foundPrev.Name <> "---" And foundPrev.RegSize = 16 Then
                        foundReg = foundPrev
                        LB_AddrNameAll(index).Text = foundReg.Name
                        If CB_HighLowAll(index).DroppedDown = False Then
                            CB_HighLowAll(index).Enabled = True
                            CB_HighLowAll(index).Text = "LSB"
                        End If
                    Else
                        ' With no register at either address, the raw address is shown and the
                        ' combo is disabled.
                        LB_AddrNameAll(index).Text = "H' " + Dic.Int2Hex(4, value)
                        If CB_HighLowAll(index).DroppedDown = False Then
                            CB_HighLowAll(index).Enabled = False
                            CB_HighLowAll(index).Text = "---"
                        End If
                    End If
                Else
                    ' A register narrower than 16 bits has no byte choice, so the combo is
                    ' disabled.
                    If foundReg.RegSize < 16 Then
                        LB_AddrNameAll(index).Text = foundReg.Name
                        If CB_HighLowAll(index).DroppedDown = False Then
                            CB_HighLowAll(index).Enabled = False
                            CB_HighLowAll(index).Text = "---"
                        End If
                    Else
                        LB_AddrNameAll(index).Text = foundReg.Name
                        ' A slot on the start address of a 16-bit register is shown as MSB.
                        If CB_HighLowAll(index).DroppedDown = False Then
                            CB_HighLowAll(index).Enabled = True
                            CB_HighLowAll(index).Text = "MSB"
                        End If
                    End If
                End If
            Next
        End If
UpdateEnd:
        ' The previous flag value is returned, and the flag is set to True for the next call.
        nbackup = NeedNoReset
        NeedNoReset = True
        Return nbackup
    End Function

    ''' <summary>
    ''' Fills the drag source list with the registers visible at the current user level.
    ''' </summary>
    Private Sub ListViewRefresh()
        Dim index As Integer
        Dim item As ListViewItem
        Dim reg As C_Dictionary.RegisterDefinition
        Dim cAccessLevel As C_Dictionary.E_AccessLevel
        ' A user level outside 0 to 2 leaves cAccessLevel at its default enum value.
        Select Case Dic.GetCurrentUserLevel()
            Case 0
                cAccessLevel = C_Dictionary.E_AccessLevel.REG_PUBLIC
            Case 1
                cAccessLevel = C_Dictionary.E_AccessLevel.REG_PROTECTED
            Case 2
                cAccessLevel = C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS
        End Select

        LV_Register.Items.Clear()
        ' The upper bound is RegisterCount itself, so the index runs one past a zero-based count.
        For index = 0 To Dic.RegisterCount()
            reg = Dic.RegisterByIndex(index, cAccessLevel)
            ' Only addresses with high byte &HFE or &HFF are listed, because a slot can only
            ' encode those two high bytes.
            If reg.Adress >= &HFE00 And reg.Adress <= &HFFFF Then
                item = New ListViewItem(reg.Name)
                ' The tag carries the address, which the drag handler sends as text.
                item.Tag = reg.Adress
                LV_Register.Items.Add(item)
            End If
        Next
        LV_Register.Sorting = Windows.Forms.SortOrder.Ascending
    End Sub

    ''' <summary>
    ''' Builds the three eight-element control arrays from the controls' names. Each control's Tag
    ''' must be its slot index, 0 to 7.
    ''' </summary>
    Private Sub ParamInit()
        Dim ctl As Control
        Dim ind As Integer
        Dim cb As ComboBox
        Dim lb As Label

        For Each ctl In Me.Controls
            ' Matching uses substrings, so any control whose name contains the prefix is taken
            ' into that array.
            If ctl.Name.IndexOf("LB_Byte") > -1 Then 'Set All (ALL Labels)
                lb = ctl
                ind = lb.Tag
                LB_ByteAll(ind) = lb
            End If
            If ctl.Name.IndexOf("LB_AddrName") > -1 Then  'Set All (ALL Addr. Labels)
                lb = ctl
                ind = lb.Tag
                LB_AddrNameAll(ind) = lb
            End If
            If ctl.Name.IndexOf("CB_HighLow") > -1 Then 'Set All (ALL Combo Box)
                cb = ctl
                ind = cb.Tag
                CB_HighLowAll(ind) = cb
            End If
        Next
        ' Clears the combo gating state so that no combo starts armed.
        For ind = 0 To 7
            m_bBeforeDropDown(ind) = False
            m_sPrevText(ind) = String.Empty
        Next
    End Sub

#End Region

#Region "Handles"
    ''' <summary>
    ''' Starts a drag of the selected register's address as a decimal string, for example "65076"
    ''' for &amp;HFE34.
    ''' </summary>
    Private Sub LV_Register_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles LV_Register.ItemDrag
        Dim reg As Integer
        If MyBase.PageActiveFlag = False Then Exit Sub

        reg = LV_Register.SelectedItems(0).Tag
        LV_Register.DoDragDrop(reg.ToString("0"), DragDropEffects.Copy Or DragDropEffects.Move)
    End Sub

    ''' <summary>
    ''' Drop targets accept any text payload as a copy. The parse happens on drop.
    ''' </summary>
    Private Sub LB_AllByte_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LB_Byte0.DragEnter, LB_Byte1.DragEnter, LB_Byte2.DragEnter, LB_Byte3.DragEnter, LB_Byte4.DragEnter, LB_Byte5.DragEnter, LB_Byte6.DragEnter, LB_Byte7.DragEnter
        If MyBase.PageActiveFlag = False Then Exit Sub

        If (e.Data.GetDataPresent(DataFormats.Text)) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' Stores the dropped address into the slot whose label Tag gives the index: the low byte goes
    ''' to map entry index + 1 and the high byte to that slot's flag bit.
    ''' </summary>
    Private Sub LB_AllByte_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LB_Byte0.DragDrop, LB_Byte1.DragDrop, LB_Byte2.DragDrop, LB_Byte3.DragDrop, LB_Byte4.DragDrop, LB_Byte5.DragDrop, LB_Byte6.DragDrop, LB_Byte7.DragDrop
        Dim lNr, reg, MSB, LSB As Integer
        If MyBase.PageActiveFlag = False Then Exit Sub

        lNr = CType(CType(sender, Label).Tag, Integer)

        ' The text is converted to Integer, so a payload that is not a number throws here.
        reg = CType(e.Data.GetData(DataFormats.Text), Integer)
        LSB = Dic.ByteNofInteger(reg, 0)
        MSB = Dic.ByteNofInteger(reg, 1)
        Map.setData(C_NBMap.E_MainIndex.LOCAL, lNr + 1, LSB)
        ' For example, dropping &HFE34 on slot 3 writes &H34 to entry 4 and clears bit value 8 in
        ' entry 10.
        Select Case MSB
            Case &HFF
                Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 10, (2 ^ lNr))
            Case &HFE
                Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 10, (2 ^ lNr))
            ' Any other high byte leaves the flag bit as it was, and only the low byte changes.
            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' Toggles bit 1 of the configuration byte, starting from the value cached by the last
    ''' ParamUpdate.
    ''' </summary>
    Private Sub CB_SendIstTele_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_SendIstTele.Click
        If MyBase.PageActiveFlag = False Then Exit Sub

        If CB_SendIstTele.Checked = True Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 9, m_iCANCfg Or &H2)
        Else
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 9, m_iCANCfg And Not &H2)
        End If
    End Sub

    ''' <summary>
    ''' Writes a new length into bits 2 to 5, keeping the other bits of the cached configuration
    ''' byte.
    ''' </summary>
    Private Sub NUD_TelegramLength_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_TelegramLength.ValueChanged
        Dim len As Integer
        If MyBase.PageActiveFlag = False Then Exit Sub

        len = &HF And Dic.My_SHLR(m_iCANCfg, 2)
        If len <> NUD_TelegramLength.Value Then
            ' For example, configuration &H22 (length 8) set to 3 becomes (&H22 And &HC3) Or 12 =
            ' &H0E.
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 9, (m_iCANCfg And &HC3) Or (CInt(NUD_TelegramLength.Value) * 4))
        End If
    End Sub

    ''' <summary>
    ''' Turns an MSB/LSB choice into a neighbouring slot byte. The high byte and its flag bit stay
    ''' as they were.
    ''' </summary>
    Private Sub CB_HighLowAll_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_HighLow0.SelectedIndexChanged, CB_HighLow1.SelectedIndexChanged, CB_HighLow2.SelectedIndexChanged, CB_HighLow3.SelectedIndexChanged, CB_HighLow6.SelectedIndexChanged, CB_HighLow4.SelectedIndexChanged, CB_HighLow7.SelectedIndexChanged, CB_HighLow5.SelectedIndexChanged
        Dim TagIndex As Integer
        If MyBase.PageActiveFlag = False Then Exit Sub

        TagIndex = CType(CType(sender, ComboBox).Tag, Integer)

        ' Picking the text the list already showed when opened writes nothing.
        If m_sPrevText(TagIndex) = CType(sender, ComboBox).Text Then Exit Sub

        ' Selection changes made by code are ignored: only the first change after the user has
        ' opened this list writes.
        If m_bBeforeDropDown(TagIndex) = False Then Exit Sub
        m_bBeforeDropDown(TagIndex) = False
        Dim objCombo As ComboBox = CType(sender, ComboBox)
        ' A slot at &H21 shown as LSB of a 16-bit register at &H20 becomes &H20 on choosing MSB.
        ' Choosing LSB on &H20 writes &H21.
        Select Case objCombo.SelectedItem.ToString
            Case "MSB"
                Map.setData(C_NBMap.E_MainIndex.LOCAL, TagIndex + 1, m_iCANSlaveB(TagIndex) - 1)
            Case "LSB"
                Map.setData(C_NBMap.E_MainIndex.LOCAL, TagIndex + 1, m_iCANSlaveB(TagIndex) + 1)
            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' Arms the combo for one user-made write and records its text, which the change handler
    ''' compares against.
    ''' </summary>
    Private Sub CB_HighLowAll_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_HighLow0.DropDown, CB_HighLow1.DropDown, CB_HighLow2.DropDown, CB_HighLow3.DropDown, CB_HighLow6.DropDown, CB_HighLow4.DropDown, CB_HighLow7.DropDown, CB_HighLow5.DropDown
        Dim TagIndex As Integer
        If MyBase.PageActiveFlag = False Then Exit Sub

        TagIndex = CType(CType(sender, ComboBox).Tag, Integer)

        m_sPrevText(TagIndex) = CType(sender, ComboBox).Text
        m_bBeforeDropDown(TagIndex) = True
    End Sub
#End Region

#Region "HTML"
    ''' <summary>
    ''' Writes the telegram layout as HTML from a memory map rather than the live page. It
    ''' overwrites the cached configuration fields and slot bytes that the handlers later use.
    ''' </summary>
    Public Overrides Function FormatHTML(ByRef rFile As IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean
        Dim index, value, len As Integer
        Dim CANSlaveMap(7) As C_ND30MemoryMap.T_MemoryMap
        Dim CANCfgLength As C_ND30MemoryMap.T_MemoryMap
        Dim CANCfg As C_ND30MemoryMap.T_MemoryMap
        Dim foundReg, foundPrev As C_Dictionary.RegisterDefinition
        Dim sTextBuffer As String

        CANSlaveMap(0) = MemMap.getMapContent(&HFF09, C_NBMap.E_ObjSize.ND_BYTE)
        CANSlaveMap(1) = MemMap.getMapContent(&HFF0A, C_NBMap.E_ObjSize.ND_BYTE)
        CANSlaveMap(2) = MemMap.getMapContent(&HFF0B, C_NBMap.E_ObjSize.ND_BYTE)
        CANSlaveMap(3) = MemMap.getMapContent(&HFF0C, C_NBMap.E_ObjSize.ND_BYTE)
        CANSlaveMap(4) = MemMap.getMapContent(&HFF0D, C_NBMap.E_ObjSize.ND_BYTE)
        CANSlaveMap(5) = MemMap.getMapContent(&HFF0E, C_NBMap.E_ObjSize.ND_BYTE)
        CANSlaveMap(6) = MemMap.getMapContent(&HFF0F, C_NBMap.E_ObjSize.ND_BYTE)
        CANSlaveMap(7) = MemMap.getMapContent(&HFF10, C_NBMap.E_ObjSize.ND_BYTE)
        ' This FF11 byte is used as the configuration byte, and the FF08 byte below supplies the
        ' per-slot flag bits.
        CANCfgLength = MemMap.getMapContent(&HFF11, C_NBMap.E_ObjSize.ND_BYTE)
        CANCfg = MemMap.getMapContent(&HFF08, C_NBMap.E_ObjSize.ND_BYTE)

        rFile.WriteLine("<h3>" + Me.getTitle + "</h3>")
        m_iCANCfg = CANCfgLength.iContent
        m_iCANSlaveBit8 = CANCfg.iContent
        len = &HF And Dic.My_SHLR(m_iCANCfg, 2)
        ' Special mode takes precedence. The table is written only when the send bit is set and
        ' the length is above 0.
        If (m_iCANCfg And &H80) Then
            rFile.WriteLine("<p>-Special mode-</p>")
        ElseIf ((m_iCANCfg And &H2) <> 0) And len > 0 Then
            rFile.WriteLine("<table border=1 cellpadding=5>")
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<th>Register<th>Address<th>Value")
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & CANCfgLength.sName)
            rFile.WriteLine("<td>0x" + Dic.Int2Hex(16, CANCfgLength.iAddr))
            rFile.WriteLine("<td>B'" + Dic.Int2Bin(8, CANCfgLength.iContent))
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & CANCfg.sName)
            rFile.WriteLine("<td>0x" + Dic.Int2Hex(16, CANCfg.iAddr))
            rFile.WriteLine("<td>B'" + Dic.Int2Bin(8, CANCfg.iContent))
            ' The clamp follows the length check above, so a field of 9 to 15 still produces a
            ' table limited to 8 slots.
            If len > 8 Then
                len = 8
            End If
            For index = 0 To len - 1
                rFile.WriteLine("<tr>")
                rFile.WriteLine("<td>" & CANSlaveMap(index).sName)
                rFile.WriteLine("<td>0x" + Dic.Int2Hex(16, CANSlaveMap(index).iAddr))
                rFile.WriteLine("<td>0x" + Dic.Int2Hex(8, CANSlaveMap(index).iContent))
            Next
            rFile.WriteLine("<tr><td colspan=3>")
            ' This branch is only reached with the send bit set, so "Yes" is fixed text.
            rFile.WriteLine("<p>" + CB_SendIstTele.Text + " : " + "Yes </p>")
            rFile.WriteLine("<p>" + L_TelegramLength.Text + " : " + len.ToString("0") + "</p>")
            For index = 0 To len - 1
                m_iCANSlaveB(index) = CANSlaveMap(index).iContent And &HFFS
                ' Resolves each slot the same way ParamUpdate does, with the &HFF or &HFE high
                ' byte chosen by the flag bit.
                If m_iCANSlaveBit8 And (2 ^ index) Then
                    sTextBuffer = "0xFF" + Dic.Int2Hex(8, m_iCANSlaveB(index))
                    value = &HFF00 + m_iCANSlaveB(index)
                Else
                    sTextBuffer = "0xFE" + Dic.Int2Hex(8, m_iCANSlaveB(index))
                    value = &HFE00 + m_iCANSlaveB(index)
                End If
                sTextBuffer &= " - "

                foundReg = Dic.RegisterByAddress(value, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.ALL)
                ' When neither address names a register, the text ends after " - " with no name.
                If foundReg.Name = "---" Then   'Maybe this is MSB of 16bit register
                    foundPrev = Dic.RegisterByAddress(value - 1, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.ALL)
                    If foundPrev.Name <> "---" And foundPrev.RegSize = 16 Then
                        foundReg = foundPrev
                        sTextBuffer &= foundReg.Name & " (LSB)"
                    End If
                Else
                    sTextBuffer &= foundReg.Name
                    ' Registers of 16 bits or more are marked MSB when the slot is on their own
                    ' address.
                    If foundReg.RegSize >= 16 Then sTextBuffer &= " (MSB)"
                End If
                ' The slot captions come from the page's labels, so the control arrays must
                ' already be filled.
                rFile.WriteLine("<p>" + LB_ByteAll(index).Text + " : " + sTextBuffer + "</p>")
            Next
            rFile.WriteLine("<p></p>")
            rFile.WriteLine("</table>")
        Else
            rFile.WriteLine("<p>-</p>")
        End If
        Return True
    End Function
#End Region

End Class
