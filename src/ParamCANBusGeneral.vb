''' <summary>
''' Shows and edits three one-byte device objects, BTR0, BTR1 and a flags byte, on a CAN bus
''' settings page. ParamActive binds local map slots 1 to 3 to the addresses 0xFCE8, 0xFCE9 and
''' 0xFF3D. ParamUpdate then copies the map values into the text boxes and the checkbox on each
''' refresh. The Enter, Leave and KeyDown handlers set per-box modify flags so that a refresh does
''' not overwrite text the user is still typing. Each write to the map clears NeedNoReset, and the
''' next ParamUpdate returns that False once before setting it back to True. FormatHTML reads the
''' same three addresses from a memory map and prints them as an HTML table.
''' </summary>
Public Class ParamCANBusGeneral
    Inherits ND30Cfg.C_ParamPage


#Region " Windows Form Designer generated code "

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub
#End Region

    ''' <summary>
    ''' Last values read from map slots 1 to 3; m_iSwVersion is the base that CB_CAN_BOFF_Click sets
    ''' or clears bit value 4 on.
    ''' </summary>
    Private m_iCANinitBTR0 As Integer
    Private m_iCANinitBTR1 As Integer
    Private m_iSwVersion As Integer
    ''' <summary>
    ''' True while the user is editing the matching text box, which keeps ParamUpdate from
    ''' overwriting it.
    ''' </summary>
    Private m_bBTR0_modify As Boolean = False
    Private m_bBTR1_modify As Boolean = False


    Public Overrides Sub ParamActive()

        ' The slots must be mapped before MyBase.ParamActive runs; the flags are cleared
        ' afterwards so a newly activated page always shows device values.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 3)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFCE8, C_NBMap.E_ObjSize.ND_BYTE) '65256, 1 Byte (Unsigned)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFCE9, C_NBMap.E_ObjSize.ND_BYTE) '65257, 1 Byte (Unsigned)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFF3D, C_NBMap.E_ObjSize.ND_BYTE) '65341, 1 Byte (Unsigned)

        MyBase.ParamActive()
        m_bBTR0_modify = False
        m_bBTR1_modify = False
    End Sub




    Public Overrides Function ParamUpdate() As Boolean
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) = True Then
            m_iCANinitBTR0 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iCANinitBTR1 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iSwVersion = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)

            If m_bBTR0_modify = False Then
                TB_BTR0.Text = Dic.Int2Bin(8, m_iCANinitBTR0)
            End If
            If m_bBTR1_modify = False Then
                TB_BTR1.Text = Dic.Int2Bin(8, m_iCANinitBTR1)
            End If

            ' Bit value 4 drives the checkbox: for example 5 And 4 = 4 gives checked, and 3 And 4
            ' = 0 gives unchecked.
            If (m_iSwVersion And 4) <> 0 Then
                CB_CAN_BOFF.Checked = True
            Else
                CB_CAN_BOFF.Checked = False
            End If
        Else
            TB_BTR0.Text = "--"
            TB_BTR1.Text = "--"
        End If

        ' Returns False exactly once after any write on this page, then resets the flag.
        ParamUpdate = NeedNoReset
        NeedNoReset = True
    End Function

    Private Sub TB_BTR0_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_BTR0.Enter
        If PageActiveFlag = True Then
            m_bBTR0_modify = True
        End If

    End Sub

    Private Sub TB_BTR1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_BTR1.Enter
        If PageActiveFlag = True Then
            m_bBTR1_modify = True
        End If

    End Sub

    Private Sub TB_BTR0_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_BTR0.Leave
        If PageActiveFlag = True Then
            m_bBTR0_modify = False
        End If

    End Sub

    Private Sub TB_BTR1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_BTR1.Leave
        If PageActiveFlag = True Then
            m_bBTR1_modify = False
        End If
    End Sub


    Private Sub TB_BTR0_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_BTR0.KeyDown
        If PageActiveFlag = True Then
            ' Return commits the text and Escape discards it. Both clear the flag and move focus
            ' to GB_Bitrate. Any other key marks the box as being edited.
            If (e.KeyCode = Keys.Return) Or (e.KeyCode = Keys.Escape) Then
                'Call End of Edit !
                If e.KeyCode = Keys.Return Then
                    ' If parsing or the write throws, the exception is swallowed and nothing is
                    ' written. The flag is still cleared, so the next refresh replaces the typed
                    ' text with the map value.
                    Try
                        Dim lv_iTmp As Integer = Dic.Bin2Int(8, TB_BTR0.Text)
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, lv_iTmp)
                        NeedNoReset = False
                    Catch ex As Exception
                    End Try
                End If
                m_bBTR0_modify = False
                GB_Bitrate.Focus()
            Else
                m_bBTR0_modify = True
            End If
        End If
    End Sub

    Private Sub TB_BTR1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_BTR1.KeyDown
        If PageActiveFlag = True Then
            If (e.KeyCode = Keys.Return) Or (e.KeyCode = Keys.Escape) Then
                'Call End of Edit !
                If e.KeyCode = Keys.Return Then
                    Try
                        Dim lv_iTmp As Integer = Dic.Bin2Int(8, TB_BTR1.Text)
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, lv_iTmp)
                        NeedNoReset = False
                    Catch ex As Exception
                    End Try
                End If
                m_bBTR1_modify = False
                GB_Bitrate.Focus()
            Else
                m_bBTR1_modify = True
            End If
        End If
    End Sub

    Private Sub BN_Default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Default.Click
        If PageActiveFlag = True Then
            ' Writes fixed default bytes to slots 1 and 2 only; the flags byte in slot 3 is left
            ' unchanged.
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, &H40)
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, &H25)
            NeedNoReset = False
        End If
    End Sub

    Private Sub CB_CAN_BOFF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_CAN_BOFF.Click
        If PageActiveFlag = True Then
            ' Builds the new byte from the cached m_iSwVersion, not from the map: 1 checked gives
            ' 1 Or 4 = 5, and 5 unchecked gives 5 And Not 4 = 1.
            If CB_CAN_BOFF.Checked = True Then
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, m_iSwVersion Or 4)
            Else
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, m_iSwVersion And Not 4)
            End If
            NeedNoReset = False
        End If
    End Sub

    ''' <summary>
    ''' Leaving the whole page ends any edit in progress, so the next ParamUpdate refreshes both
    ''' boxes.
    ''' </summary>
    Private Sub ParamCANAllgemein_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        m_bBTR0_modify = False
        m_bBTR1_modify = False
    End Sub


    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean
        Dim lv_MemMapRes0 As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(&HFCE8, C_NBMap.E_ObjSize.ND_BYTE)
        Dim lv_MemMapRes1 As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(&HFCE9, C_NBMap.E_ObjSize.ND_BYTE)
        Dim lv_MemMapRes2 As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(&HFF3D, C_NBMap.E_ObjSize.ND_BYTE)

        ' Rows are written in the order 0xFF3D, 0xFCE8, 0xFCE9, which differs from the slot order.
        rFile.WriteLine("<h3>" & Me.getTitle & "</h3>")
        rFile.WriteLine("<table border=1 cellpadding=5>")
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<th>Register<th>Address<th>Value")

        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & lv_MemMapRes2.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, lv_MemMapRes2.iAddr))
        rFile.WriteLine("<td>B'" & Dic.Int2Bin(8, lv_MemMapRes2.iContent))


        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & lv_MemMapRes0.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, lv_MemMapRes0.iAddr))
        rFile.WriteLine("<td>B'" & Dic.Int2Bin(8, lv_MemMapRes0.iContent))

        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & lv_MemMapRes1.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, lv_MemMapRes1.iAddr))
        rFile.WriteLine("<td>B'" & Dic.Int2Bin(8, lv_MemMapRes1.iContent))

        rFile.WriteLine("<tr><td colspan=3>")
        ' This overwrites the cached value used by CB_CAN_BOFF_Click, so a later click builds on
        ' the memory map's byte until ParamUpdate reads the device map again.
        m_iSwVersion = lv_MemMapRes2.iContent
        If (m_iSwVersion And 4) <> 0 Then
            rFile.WriteLine("<p>" & CB_CAN_BOFF.Text & " : Yes</p>")
        Else
            rFile.WriteLine("<p>" & CB_CAN_BOFF.Text & " : No</p>")
        End If

        rFile.WriteLine("<p></p>")

        rFile.WriteLine("</table>")

        Return True
    End Function

End Class
