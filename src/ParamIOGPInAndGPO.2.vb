' Binds a parameter page to ten LOCAL map slots that hold I/O register bytes and words, shows
' general-purpose inputs and outputs as image indexes and check boxes, and writes user edits back
' into the same slots. ParamActive registers the slots. ParamUpdate then copies the slot data into
' the Ad, mask and Fr fields, clears bit 5 of the IOM1 byte and refreshes the indicators. The
' click handlers act only while PageActiveFlag is set; they either rewrite a whole field into its
' slot or change single bits through SetBitData and ClrBitData. FormatHTML reports the manager
' state and the selected output register from a separate memory map.
Partial Public Class ParamIOGPInAndGPO
    Inherits C_ParamPage
    Public Overrides Sub ParamActive()
        ' Ten slots are declared before indexes 1 to 10 are filled. ParamUpdate, ResetBit5InitIOM1
        ' and the click handlers all use these index numbers, so renumbering here means changing
        ' them too. Slot 1's address 65467 is 0xFFBB, which matches the AdFFBB field that reads
        ' it; slots 2, 3, 4, 5 and 9 follow the same pattern for their Ad fields.
        MyBase.Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 10)
        MyBase.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 65467, C_NBMap.E_ObjSize.ND_FLAG)
        MyBase.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65471, C_NBMap.E_ObjSize.ND_FLAG)
        MyBase.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 50181, C_NBMap.E_ObjSize.ND_BYTE)
        MyBase.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 65463, C_NBMap.E_ObjSize.ND_FLAG)
        MyBase.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, 65473, C_NBMap.E_ObjSize.ND_FLAG)
        MyBase.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, 65226, C_NBMap.E_ObjSize.ND_WORD)
        MyBase.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, 65218, C_NBMap.E_ObjSize.ND_WORD)
        MyBase.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 8, 65223, C_NBMap.E_ObjSize.ND_BYTE)
        MyBase.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 9, 65412, C_NBMap.E_ObjSize.ND_FLAG)
        MyBase.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 10, 65280, C_NBMap.E_ObjSize.ND_BYTE)

        MyBase.ParamActive()
    End Sub
    Public Overrides Function ParamUpdate() As Boolean

        Dim x As Boolean

        ' If the LOCAL slots are not valid, the fields and controls keep their previous values,
        ' and only the NeedNoReset handling below runs.
        If MyBase.Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then

            Me.AdFFBB = MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            Me.AdFFBF = MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            Me.AdC405 = MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            Me.AdFFB7 = MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            Me.AdFFC1 = MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)
            Me.AdFF84 = MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 9)

            ' Slot 10 is loaded so ResetBit5InitIOM1 can clear a bit in it. Slot 8 is the GPO mask
            ' that GPOMaskeChk displays.
            Me.InitIOM1 = MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 10)
            Me.GPOMaske = MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 8)

            ' Slots 7 and 6 are words: FrGPO holds a register address, and Fr512usB holds a value
            ' that is compared with 500 below.
            Me.FrGPO = MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 7)
            Me.Fr512usB = MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)

            ' All fields are loaded before these run. ResetBit5InitIOM1 writes slot 10 back
            ' immediately, so each valid update clears bit 5 in the map even when the user edited
            ' nothing.
            Me.ResetBit5InitIOM1()
            Me.CheckGPIN()
            Me.CheckGPO()
            Me.GPOMaskeChk()

            ' Only exactly 500 counts as manager on. Any other value, including the 490 that the
            ' manager box writes when unchecked, disables the register button and re-enables the
            ' ten GPO boxes for direct editing.
            If Me.Fr512usB = 500 Then
                Me.CB_GPO_Manager.Checked = True
                Me.BN_SAW.Enabled = True

                Me.CB_GPO1.Enabled = False
                Me.CB_GPO2.Enabled = False
                Me.CB_GPO3.Enabled = False
                Me.CB_GPO4.Enabled = False
                Me.CB_GPO5.Enabled = False
                Me.CB_GPO6.Enabled = False
                Me.CB_GPO7.Enabled = False
                Me.CB_GPO8.Enabled = False
                Me.CB_GPO9.Enabled = False
                Me.CB_GPO10.Enabled = False

            Else
                Me.CB_GPO_Manager.Checked = False
                Me.BN_SAW.Enabled = False

                Me.CB_GPO1.Enabled = True
                Me.CB_GPO2.Enabled = True
                Me.CB_GPO3.Enabled = True
                Me.CB_GPO4.Enabled = True
                Me.CB_GPO5.Enabled = True
                Me.CB_GPO6.Enabled = True
                Me.CB_GPO7.Enabled = True
                Me.CB_GPO8.Enabled = True
                Me.CB_GPO9.Enabled = True
                Me.CB_GPO10.Enabled = True

            End If

            ' The button shows the name of the register whose address is in FrGPO, looked up over
            ' private objects and all access types. When the button is disabled, it shows three
            ' dashes instead.
            If Me.BN_SAW.Enabled Then
                Me.BN_SAW.Text = MyBase.Dic.RegisterByAddress(Me.FrGPO, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.ALL).Name
            Else
                Me.BN_SAW.Text = "---"
            End If

        End If

        ' Returns NeedNoReset as it was on entry and then sets it True. A False result is
        ' therefore reported once, and later calls return True until something sets it False
        ' again.
        x = Me.NeedNoReset
        Me.NeedNoReset = True

        Return x

    End Function

    ''' <summary>
    ''' Input indicators use inverted sense: a clear bit gives image 1 and a set bit gives image 0.
    ''' For example, AdFFBB = 16 gives LB_GPIN1 image 0, and LB_GPIN4, LB_GPIN8 and LB_GPIN9 image
    ''' 1. The inputs are read from AdFFBB, AdFFB7, AdFFBF and value 128 of AdC405.
    ''' </summary>
    Private Sub CheckGPIN()

        '-------------- FFBB ---------------------

        If (Me.AdFFBB And 16) = 0 Then 'COMMAND
            LB_GPIN1.ImageIndex = 1
        Else
            LB_GPIN1.ImageIndex = 0
        End If

        If (Me.AdFFBB And 8) = 0 Then 'TIP IN1 & IN  1000
            LB_GPIN4.ImageIndex = 1
        Else
            LB_GPIN4.ImageIndex = 0
        End If

        If (Me.AdFFBB And 1) = 0 Then 'PTO In
            LB_GPIN8.ImageIndex = 1
        Else
            LB_GPIN8.ImageIndex = 0
        End If

        If (Me.AdFFBB And 4) = 0 Then 'Slowly stop switch
            LB_GPIN9.ImageIndex = 1
        Else
            LB_GPIN9.ImageIndex = 0
        End If

        '--------------- FFB7 -------------------------

        If (Me.AdFFB7 And 8) = 0 Then
            LB_GPIN6.ImageIndex = 1
        Else
            LB_GPIN6.ImageIndex = 0
        End If

        If (Me.AdFFB7 And 32) = 0 Then
            LB_GPIN7.ImageIndex = 1
        Else
            LB_GPIN7.ImageIndex = 0
        End If

        If (Me.AdFFB7 And 4) = 0 Then
            LB_GPIN10.ImageIndex = 1
        Else
            LB_GPIN10.ImageIndex = 0
        End If

        '------------------------------ FFBF -----------------------

        If (Me.AdFFBF And 2) = 0 Then 'IV CY START
            LB_GPIN2.ImageIndex = 1
        Else
            LB_GPIN2.ImageIndex = 0
        End If
        If (Me.AdFFBF And 1) = 0 Then 'IIV RR Stop
            LB_GPIN3.ImageIndex = 1
        Else
            LB_GPIN3.ImageIndex = 0
        End If

        '-------------------------- C405 ------------------------

        If (Me.AdC405 And 128) = 0 Then
            LB_GPIN5.ImageIndex = 1
        Else
            LB_GPIN5.ImageIndex = 0
        End If

    End Sub
    ''' <summary>
    ''' Outputs use direct sense: a set bit checks the box and gives image 1. Each bit here must
    ''' match the one its CB_GPOn_Click handler changes; for example, GPO1 is value 64 of AdFFB7,
    ''' which CB_GPO1_Click sets or clears in slot 4.
    ''' </summary>
    Private Sub CheckGPO()

        If (Me.AdFFB7 And 64) <> 0 Then
            CB_GPO1.Checked = True
            LB_GPO1.ImageIndex = 1
        Else
            CB_GPO1.Checked = False
            LB_GPO1.ImageIndex = 0
        End If

        If (Me.AdFFB7 And 16) <> 0 Then
            CB_GPO2.Checked = True
            LB_GPO2.ImageIndex = 1
        Else
            CB_GPO2.Checked = False
            LB_GPO2.ImageIndex = 0
        End If

        If (Me.AdFFB7 And 2) <> 0 Then
            CB_GPO3.Checked = True
            LB_GPO3.ImageIndex = 1
        Else
            CB_GPO3.Checked = False
            LB_GPO3.ImageIndex = 0
        End If

        If (Me.AdFFBB And 2) <> 0 Then
            CB_GPO4.Checked = True
            LB_GPO4.ImageIndex = 1
        Else
            CB_GPO4.Checked = False
            LB_GPO4.ImageIndex = 0
        End If

        If (Me.AdFFBB And 128) <> 0 Then
            CB_GPO6.Checked = True
            LB_GPO6.ImageIndex = 1
        Else
            CB_GPO6.Checked = False
            LB_GPO6.ImageIndex = 0
        End If

        If (Me.AdFFBB And 64) <> 0 Then
            CB_GPO7.Checked = True
            LB_GPO7.ImageIndex = 1
        Else
            CB_GPO7.Checked = False
            LB_GPO7.ImageIndex = 0
        End If

        If (Me.AdFFC1 And 4) <> 0 Then
            CB_GPO5.Checked = True
            LB_GPO5.ImageIndex = 1
        Else
            CB_GPO5.Checked = False
            LB_GPO5.ImageIndex = 0
        End If

        If (Me.AdFFC1 And 1) <> 0 Then
            CB_GPO9.Checked = True
            LB_GPO9.ImageIndex = 1
        Else
            CB_GPO9.Checked = False
            LB_GPO9.ImageIndex = 0
        End If

        If (Me.AdFFC1 And 2) <> 0 Then
            CB_GPO10.Checked = True
            LB_GPO10.ImageIndex = 1
        Else
            CB_GPO10.Checked = False
            LB_GPO10.ImageIndex = 0
        End If

        If (Me.AdFF84 And 1) <> 0 Then
            CB_GPO8.Checked = True
            LB_GPO8.ImageIndex = 1
        Else
            CB_GPO8.Checked = False
            LB_GPO8.ImageIndex = 0
        End If

    End Sub
    ''' <summary>
    ''' Each mask bit checks its box when set, from value 1 for CB_GPOM1 up to 128 for CB_GPOM8.
    ''' These are the same bits that the CB_GPOMn_Click handlers toggle.
    ''' </summary>
    Private Sub GPOMaskeChk()

        If (Me.GPOMaske And 1) <> 0 Then
            CB_GPOM1.Checked = True
        Else
            CB_GPOM1.Checked = False
        End If

        If (Me.GPOMaske And 2) <> 0 Then
            CB_GPOM2.Checked = True
        Else
            CB_GPOM2.Checked = False
        End If

        If (Me.GPOMaske And 4) <> 0 Then
            CB_GPOM3.Checked = True
        Else
            CB_GPOM3.Checked = False
        End If

        If (Me.GPOMaske And 8) <> 0 Then
            CB_GPOM4.Checked = True
        Else
            CB_GPOM4.Checked = False
        End If

        If (Me.GPOMaske And 16) <> 0 Then
            CB_GPOM5.Checked = True
        Else
            CB_GPOM5.Checked = False
        End If

        If (Me.GPOMaske And 32) <> 0 Then
            CB_GPOM6.Checked = True
        Else
            CB_GPOM6.Checked = False
        End If

        If (Me.GPOMaske And 64) <> 0 Then
            CB_GPOM7.Checked = True
        Else
            CB_GPOM7.Checked = False
        End If

        If (Me.GPOMaske And 128) <> 0 Then
            CB_GPOM8.Checked = True
        Else
            CB_GPOM8.Checked = False
        End If

    End Sub
    Private Sub ResetBit5InitIOM1()
        ' 223 keeps every bit of a byte except value 32, so And 223 clears bit 5 and leaves the
        ' rest unchanged; for example, 0x3F becomes 0x1F. The result is written to slot 10 at
        ' once, not only kept in the field.
        Me.InitIOM1 = Me.InitIOM1 And 223
        MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 10, Me.InitIOM1)
    End Sub

    'IOM1 eine Maske fuer dig out damit nicht sichtbar.
    Private Sub CB_GPOM1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_GPOM1.Click
        ' Nothing happens while PageActiveFlag is false. Checking sets the box's bit with Or.
        ' Unchecking clears it with And on its complement within a byte, here 254 = 255 - 1. The
        ' whole mask byte then goes back to slot 8. The other seven mask handlers differ only in
        ' the bit value and its complement.
        If MyBase.PageActiveFlag Then
            If Me.CB_GPOM1.Checked Then
                Me.GPOMaske = Me.GPOMaske Or 1
            Else
                Me.GPOMaske = Me.GPOMaske And 254
            End If
            MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 8, Me.GPOMaske)
        End If
    End Sub
    Private Sub CB_GPOM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_GPOM2.Click
        If MyBase.PageActiveFlag Then
            If Me.CB_GPOM2.Checked Then
                Me.GPOMaske = Me.GPOMaske Or 2
            Else
                Me.GPOMaske = Me.GPOMaske And 253
            End If
            MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 8, Me.GPOMaske)
        End If
    End Sub
    Private Sub CB_GPOM3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_GPOM3.Click
        If MyBase.PageActiveFlag Then
            If Me.CB_GPOM3.Checked Then
                Me.GPOMaske = Me.GPOMaske Or 4
            Else
                Me.GPOMaske = Me.GPOMaske And 251
            End If
            MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 8, Me.GPOMaske)
        End If
    End Sub
    Private Sub CB_GPOM4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_GPOM4.Click
        If MyBase.PageActiveFlag Then
            If Me.CB_GPOM4.Checked Then
                Me.GPOMaske = Me.GPOMaske Or 8
            Else
                Me.GPOMaske = Me.GPOMaske And 247
            End If
            MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 8, Me.GPOMaske)
        End If
    End Sub
    Private Sub CB_GPOM5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_GPOM5.Click
        If MyBase.PageActiveFlag Then
            If Me.CB_GPOM5.Checked Then
                Me.GPOMaske = Me.GPOMaske Or 16
            Else
                Me.GPOMaske = Me.GPOMaske And 239
            End If
            MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 8, Me.GPOMaske)
        End If
    End Sub
    Private Sub CB_GPOM6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_GPOM6.Click
        If MyBase.PageActiveFlag Then
            If Me.CB_GPOM6.Checked Then
                Me.GPOMaske = Me.GPOMaske Or 32
            Else
                Me.GPOMaske = Me.GPOMaske And 223
            End If
            MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 8, Me.GPOMaske)
        End If
    End Sub
    Private Sub CB_GPOM7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_GPOM7.Click
        If MyBase.PageActiveFlag Then
            If Me.CB_GPOM7.Checked Then
                Me.GPOMaske = Me.GPOMaske Or 64
            Else
                Me.GPOMaske = Me.GPOMaske And 191
            End If
            MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 8, Me.GPOMaske)
        End If
    End Sub
    Private Sub CB_GPOM8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_GPOM8.Click
        If MyBase.PageActiveFlag Then
            If Me.CB_GPOM8.Checked Then
                Me.GPOMaske = Me.GPOMaske Or 128
            Else
                ' 127 clears value 128, the top bit of the byte, and keeps the other seven bits.
                Me.GPOMaske = Me.GPOMaske And 127
            End If
            MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 8, Me.GPOMaske)
        End If
    End Sub

    Private Sub CB_GPO1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_GPO1.Click
        ' Output boxes change one bit in the slot instead of rewriting a field, so the local
        ' AdFFB7 copy changes only when the next ParamUpdate reads slot 4 again. Each handler's
        ' slot and bit mirror CheckGPO: slot 4 is AdFFB7, slot 1 is AdFFBB, slot 5 is AdFFC1 and
        ' slot 9 is AdFF84.
        If MyBase.PageActiveFlag Then
            If Me.CB_GPO1.Checked Then
                MyBase.Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 4, 64)
            Else
                MyBase.Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 4, 64)
            End If
        End If
    End Sub
    Private Sub CB_GPO2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_GPO2.Click
        If MyBase.PageActiveFlag Then
            If Me.CB_GPO2.Checked Then
                MyBase.Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 4, 16)
            Else
                MyBase.Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 4, 16)
            End If
        End If
    End Sub
    Private Sub CB_GPO3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_GPO3.Click
        If MyBase.PageActiveFlag Then
            If Me.CB_GPO3.Checked Then
                MyBase.Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 4, 2)
            Else
                MyBase.Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 4, 2)
            End If
        End If
    End Sub
    Private Sub CB_GPO4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_GPO4.Click
        If MyBase.PageActiveFlag Then
            If Me.CB_GPO4.Checked Then
                MyBase.Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 1, 2)
            Else
                MyBase.Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 1, 2)
            End If
        End If
    End Sub
    Private Sub CB_GPO5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_GPO5.Click
        If MyBase.PageActiveFlag Then
            If Me.CB_GPO5.Checked Then
                MyBase.Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 5, 4)
            Else
                MyBase.Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 5, 4)
            End If
        End If
    End Sub
    Private Sub CB_GPO6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_GPO6.Click
        If MyBase.PageActiveFlag Then
            If Me.CB_GPO6.Checked Then
                MyBase.Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 1, 128)
            Else
                MyBase.Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 1, 128)
            End If
        End If
    End Sub
    Private Sub CB_GPO7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_GPO7.Click
        If MyBase.PageActiveFlag Then
            If Me.CB_GPO7.Checked Then
                MyBase.Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 1, 64)
            Else
                MyBase.Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 1, 64)
            End If
        End If
    End Sub
    Private Sub CB_GPO8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_GPO8.Click
        If MyBase.PageActiveFlag Then
            If Me.CB_GPO8.Checked Then
                MyBase.Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 9, 1)
            Else
                MyBase.Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 9, 1)
            End If
        End If
    End Sub
    Private Sub CB_GPO9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_GPO9.Click
        If MyBase.PageActiveFlag Then
            If Me.CB_GPO9.Checked Then
                MyBase.Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 5, 1)
            Else
                MyBase.Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 5, 1)
            End If
        End If
    End Sub
    Private Sub CB_GPO10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_GPO10.Click
        If MyBase.PageActiveFlag Then
            If Me.CB_GPO10.Checked Then
                MyBase.Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 5, 2)
            Else
                MyBase.Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 5, 2)
            End If
        End If
    End Sub
    Private Sub CB_GPO_Manager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_GPO_Manager.Click
        If MyBase.PageActiveFlag Then
            ' Unchecking stores 490 and checking stores 500 in slot 6, and ParamUpdate treats only
            ' 500 as on. The GPO boxes and the button text are not changed here; the next
            ' ParamUpdate updates them.
            If Me.CB_GPO_Manager.Checked = False Then
                Me.BN_SAW.Enabled = False
                Me.Fr512usB = 490
            Else
                Me.BN_SAW.Enabled = True
                Me.Fr512usB = 500
            End If
            MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, Me.Fr512usB)
        End If
    End Sub

    Private Sub BN_SAW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_SAW.Click
        If MyBase.PageActiveFlag Then
            ' The dialog opens on the register currently named on the button.
            If MyBase.Dic.DiaReg.ShowDialog(Me.BN_SAW.Text) = DialogResult.OK Then
                ' FrGPO is replaced only when a 16-bit type is selected (BIT16, HEX16, SIGNED16 or
                ' UNSIGNED16). Any other type, or a dialog not closed with OK, keeps the previous
                ' address.
                If MyBase.Dic.DiaReg.Selection.Type = C_Dictionary.E_DataType.BIT16 Or MyBase.Dic.DiaReg.Selection.Type = C_Dictionary.E_DataType.HEX16 Or MyBase.Dic.DiaReg.Selection.Type = C_Dictionary.E_DataType.SIGNED16 Or MyBase.Dic.DiaReg.Selection.Type = C_Dictionary.E_DataType.UNSIGNED16 Then
                    Me.FrGPO = MyBase.Dic.DiaReg.Selection.Adress 'uS- Aenderung fuer FR 141 02.07.2002
                End If
            End If
            ' Slot 7 is written in every case, with the old address when nothing was accepted.
            MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 7, Me.FrGPO)
        End If
    End Sub

    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As ND30Cfg.C_ND30MemoryMap) As Boolean

        ' The report reads addresses 65226, 65218 and 65223 from the given memory map rather than
        ' from the page's own map. These are the same addresses as slots 6, 7 and 8.
        Dim Fr512us As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(65226, C_NBMap.E_ObjSize.ND_WORD)
        Dim FrGpoParam As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(65218, C_NBMap.E_ObjSize.ND_WORD)
        Dim IOM1 As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(65223, C_NBMap.E_ObjSize.ND_BYTE)

        rFile.WriteLine("<h3>" & Me.getTitle() & "</h3>")

        ' The page's FrGPO and Fr512usB are overwritten with the reported values.
        Me.FrGPO = FrGpoParam.iContent
        Me.Fr512usB = Fr512us.iContent

        ' This is the same 500 test as ParamUpdate; any other value writes only a dash paragraph.
        ' The two word registers are printed as 16-bit hex, and the byte at 65223 as eight binary
        ' digits.
        If Me.Fr512usB = 500 Then
            rFile.WriteLine("<table border=1 cellpadding=5>")
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<th>Register<th>Address<th>Value")

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & Fr512us.sName)
            rFile.WriteLine("<td>0x" & MyBase.Dic.Int2Hex(16, Fr512us.iAddr))
            rFile.WriteLine("<td>0x" & MyBase.Dic.Int2Hex(16, Fr512us.iContent))

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & FrGpoParam.sName)
            rFile.WriteLine("<td>0x" & MyBase.Dic.Int2Hex(16, FrGpoParam.iAddr))
            rFile.WriteLine("<td>0x" & MyBase.Dic.Int2Hex(16, FrGpoParam.iContent))

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & IOM1.sName)
            rFile.WriteLine("<td>0x" & MyBase.Dic.Int2Hex(16, IOM1.iAddr))
            rFile.WriteLine("<td>B'" & MyBase.Dic.Int2Bin(8, IOM1.iContent))

            rFile.WriteLine("<tr><td colspan=3>")
            ' The manager line always says Yes, because this branch runs only when Fr512usB is
            ' 500.
            rFile.WriteLine("<p>" & Me.CB_GPO_Manager.Text & " : Yes</p>")

            Dim FrGPO_ As String
            Dim r As C_Dictionary.RegisterDefinition

            ' The name comes from the same lookup, with the same access arguments, that
            ' ParamUpdate uses for the button text.
            r = MyBase.Dic.RegisterByAddress(Me.FrGPO, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.ALL)
            FrGPO_ = r.Name

            rFile.WriteLine("<p>" & Me.L_OutRegister.Text & " : " & FrGPO_ & "</p>")
            rFile.WriteLine("<p></p>")
            rFile.WriteLine("</table>")
        Else
            rFile.WriteLine("<p>-</p>")
        End If

        ' Returns True on both branches.
        Return True

    End Function


End Class
