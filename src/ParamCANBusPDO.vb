' Edits and reports six CAN-related values: a time byte, a master byte, a slave byte, a shared
' 16-bit ID word, a timeout byte and a configuration byte. ParamActive binds them to local map
' slots 1 to 6. ParamUpdate reads them into the cached fields and rebuilds three 11-bit
' identifiers, each from one byte plus a 3-bit group of the shared word. The KeyDown handlers
' split an entered hex identifier the opposite way and merge it into the cached word, so
' ParamUpdate must have run first. Per-box modify flags, set by Enter/Leave and KeyDown, stop
' ParamUpdate from overwriting text being typed, and FormatHTML renders the same values from a
' memory map as HTML.
Imports System.IO

Public Class ParamCANBusPDO
    Inherits C_ParamPage

    'active variable
    Private m_iCANTime As Integer
    Private m_iCANMaster As Integer
    Private m_iCANSlave As Integer
    ''' <summary>
    ''' This word holds the low 3 bits of all three identifiers: bits 15..13 for the time ID, 12..10
    ''' for the master ID and 7..5 for the slave ID, as the masks and multipliers in the KeyDown
    ''' handlers show.
    ''' </summary>
    Private m_iCANIDLSB As Integer
    Private m_iCANTimeout As Integer
    ''' <summary>
    ''' Only bit 7 is read back for the special-mode checkbox, while the checkbox writes bits 7 and
    ''' 0 together.
    ''' </summary>
    Private m_iCANCfg As Integer
    'modify flag
    Private m_bTimeIDModify As Boolean = False
    Private m_bMasterIDModify As Boolean = False
    Private m_bSlaveIDModify As Boolean = False
    Private m_bTimeOutModify As Boolean = False

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        ' Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    ''' <summary>
    ''' The slot numbers 1 to 6 are the indices that every getData and setData call in this class
    ''' uses, so this order must stay in step with them; the ID word at &amp;HFED2 is the only
    ''' word-sized object.
    ''' </summary>
    Public Overrides Sub ParamActive()
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 6)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFF3B, C_NBMap.E_ObjSize.ND_BYTE) 'cANTime
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFF39, C_NBMap.E_ObjSize.ND_BYTE) 'cANMaster
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFF3A, C_NBMap.E_ObjSize.ND_BYTE) 'cANSlave
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &HFED2, C_NBMap.E_ObjSize.ND_WORD) 'cANIDLSB
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, &HFF16, C_NBMap.E_ObjSize.ND_BYTE) 'cANTimeout
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, &HFF11, C_NBMap.E_ObjSize.ND_BYTE) 'cANCfg
        MyBase.ParamActive()

        ' The flags are cleared after the base activation, so every box is repainted from the map
        ' on the next update.
        m_bTimeIDModify = False
        m_bMasterIDModify = False
        m_bSlaveIDModify = False
        m_bTimeOutModify = False
    End Sub
    Public Overrides Function ParamUpdate() As Boolean
        Dim iTemp As Integer
        Dim sTempTime As String
        Dim sTempID As String
        ' When the map is not valid, the four text boxes show "--" and the cached fields keep
        ' their previous values; the special-mode checkbox is left untouched.
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            m_iCANTime = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iCANMaster = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iCANSlave = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            m_iCANIDLSB = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            m_iCANTimeout = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)
            m_iCANCfg = Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)

            'TimeID
            'Green Zone
            sTempTime = Dic.Int2Bin(8, m_iCANTime)
            sTempID = Dic.Int2Bin(16, m_iCANIDLSB).Substring(0, 3) ' die oberen 3 Bit der ID
            iTemp = Dic.Bin2Int(12, sTempTime + sTempID)
            'Show Data
            If m_bTimeIDModify = False Then
                ' A zero byte shows "-" whatever the 3 ID bits hold.
                If m_iCANTime = 0 Then
                    TB_TimeID.Text = "-"
                Else
                    TB_TimeID.Text = Dic.Int2Hex(12, iTemp) + "h"
                End If
            End If

            'MasterID
            'Green Zone
            sTempTime = Dic.Int2Bin(8, m_iCANMaster)
            ' The master ID takes string positions 3..5, which are word bits 12..10.
            sTempID = Dic.Int2Bin(16, m_iCANIDLSB).Substring(3, 3)
            iTemp = Dic.Bin2Int(12, sTempTime + sTempID)
            'Show Data
            If m_bMasterIDModify = False Then
                If m_iCANMaster = 0 Then
                    TB_MasterID.Text = "-"
                Else
                    TB_MasterID.Text = Dic.Int2Hex(12, iTemp) + "h"
                End If
            End If

            'SlaveID
            'Green Zone
            sTempTime = Dic.Int2Bin(8, m_iCANSlave)
            ' The slave ID jumps to positions 8..10, which are word bits 7..5, matching the *32
            ' and &HFF1F used when it is written.
            sTempID = Dic.Int2Bin(16, m_iCANIDLSB).Substring(8, 3)
            iTemp = Dic.Bin2Int(12, sTempTime + sTempID)
            'Show Data
            If m_bSlaveIDModify = False Then
                If m_iCANSlave = 0 Then
                    TB_SlaveID.Text = "-"
                Else
                    TB_SlaveID.Text = Dic.Int2Hex(12, iTemp) + "h"
                End If
            End If

            'Timeout
            If m_bTimeOutModify = False Then
                ' The displayed timeout is ten times the stored byte, so a stored 25 shows as 250.
                TB_Timeout.Text = (m_iCANTimeout * 10).ToString("0")
            End If

            'Specialmode - Busspeed
            If (m_iCANCfg And &H80) <> 0 Then
                CB_SpecialMode.Checked = True
            Else
                CB_SpecialMode.Checked = False
            End If
        Else
            TB_MasterID.Text = "--"
            TB_SlaveID.Text = "--"
            TB_TimeID.Text = "--"
            TB_Timeout.Text = "--"
        End If

        ' Returns False once after any edit handler has cleared NeedNoReset, then sets it back to
        ' True for later calls.
        ParamUpdate = NeedNoReset
        NeedNoReset = True
    End Function

    ''' <summary>
    ''' Each Enter/Leave pair marks its box as modified only while it has focus, and only when the
    ''' page is active.
    ''' </summary>
    Private Sub TB_TimeID_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_TimeID.Enter
        If PageActiveFlag Then
            'Modify Flag
            m_bTimeIDModify = True
        End If
    End Sub
    Private Sub TB_TimeID_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_TimeID.Leave
        If PageActiveFlag Then
            'Modify Flag
            m_bTimeIDModify = False
        End If
    End Sub
    Private Sub TB_MasterID_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_MasterID.Enter
        If PageActiveFlag Then
            'Modify Flag
            m_bMasterIDModify = True
        End If
    End Sub
    Private Sub TB_MasterID_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_MasterID.Leave
        If PageActiveFlag Then
            'Modify Flag
            m_bMasterIDModify = False
        End If
    End Sub
    Private Sub TB_SlaveID_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_SlaveID.Enter
        If PageActiveFlag Then
            'Modify Flag
            m_bSlaveIDModify = True
        End If
    End Sub
    Private Sub TB_SlaveID_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_SlaveID.Leave
        If PageActiveFlag Then
            'Modify Flag
            m_bSlaveIDModify = False
        End If
    End Sub
    Private Sub TB_Timeout_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Timeout.Enter
        If PageActiveFlag Then
            'Modify Flag
            m_bTimeOutModify = True
        End If
    End Sub
    Private Sub TB_Timeout_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Timeout.Leave
        If PageActiveFlag Then
            'Modify Flag
            m_bTimeOutModify = False
        End If
    End Sub
    ''' <summary>
    ''' Leaving the whole page clears every flag, without the PageActiveFlag check that the per-box
    ''' handlers make.
    ''' </summary>
    Private Sub ParamCanNovProcDaten_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        'Grid verlassen
        m_bTimeIDModify = False
        m_bMasterIDModify = False
        m_bSlaveIDModify = False
        m_bTimeOutModify = False
    End Sub

    Private Sub TB_TimeID_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_TimeID.KeyDown
        If PageActiveFlag Then
            ' Enter commits and Escape discards. Both end editing and move focus to GB_CANID, so
            ' the next update repaints the box from the map. Any other key marks the box as being
            ' edited.
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Escape Then
                If e.KeyCode = Keys.Enter Then
                    Dim iTemp As Integer
                    Dim tmpstr As String
                    Try
                        tmpstr = TB_TimeID.Text
                        ' A trailing "h" and anything after it are cut off, so the displayed
                        ' format can be typed back in unchanged.
                        iTemp = tmpstr.IndexOf("h")
                        If iTemp > -1 Then
                            tmpstr = tmpstr.Substring(0, iTemp)
                        End If
                        ' Hex2Int reports a parse failure with -1, which skips all writes; any
                        ' exception that is thrown ends the attempt through the empty Catch.
                        iTemp = Dic.Hex2Int(12, tmpstr, 2)
                        If iTemp = -1 Then Exit Try
                        ' The value is expanded to 12 binary characters. Character 0 is dropped,
                        ' characters 1..8 become the byte, and characters 9..11 go to word bits
                        ' 15..13 (times 8192). For example, 149 gives "000010010101": the byte is
                        ' &H12, and the group "101" is 5, stored as &HA000 after &H1FFF has
                        ' cleared the old three bits.
                        tmpstr = Dic.Int2Bin(12, iTemp)
                        iTemp = Dic.Bin2Int(8, tmpstr.Substring(1, 8))
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, iTemp)
                        iTemp = Dic.Bin2Int(16, tmpstr.Substring(9, 3)) * 8192
                        ' The merge uses the cached word from the last ParamUpdate or FormatHTML,
                        ' not a fresh read, so the other identifiers' bits come from that
                        ' snapshot.
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, (m_iCANIDLSB And &H1FFF) Or iTemp)

                        ' Marks that a write happened, which the next ParamUpdate reports once.
                        NeedNoReset = False
                    Catch ex As Exception
                        'do nothing at all
                    End Try
                End If
                'Modify Flag
                m_bTimeIDModify = False
                GB_CANID.Focus()
            Else
                'Modify Flag
                m_bTimeIDModify = True
            End If
        End If
    End Sub

    Private Sub TB_MasterID_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_MasterID.KeyDown
        If PageActiveFlag Then
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Escape Then
                If e.KeyCode = Keys.Enter Then
                    Dim iTemp As Integer
                    Dim tmpstr As String
                    Try
                        tmpstr = TB_MasterID.Text
                        iTemp = tmpstr.IndexOf("h")
                        If iTemp > -1 Then
                            tmpstr = tmpstr.Substring(0, iTemp)
                        End If
                        iTemp = Dic.Hex2Int(12, tmpstr, 2)
                        If iTemp = -1 Then Exit Try
                        tmpstr = Dic.Int2Bin(12, iTemp)
                        iTemp = Dic.Bin2Int(8, tmpstr.Substring(1, 8))
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, iTemp)
                        ' Multiplier 1024 and mask &HE3FF clear and refill only word bits 12..10.
                        ' For example, a group of "011" becomes &H0C00.
                        iTemp = Dic.Bin2Int(16, tmpstr.Substring(9, 3)) * 1024
                        ' The merge again uses the cached word, so the time and slave bits are
                        ' kept as last read.
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, (m_iCANIDLSB And &HE3FF) Or iTemp)

                        NeedNoReset = False
                    Catch ex As Exception
                        'do nothing at all
                    End Try
                End If
                'Modify Flag
                m_bMasterIDModify = False
                GB_CANID.Focus()
            Else
                'Modify Flag
                m_bMasterIDModify = True
            End If
        End If
    End Sub

    Private Sub TB_SlaveID_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_SlaveID.KeyDown
        If PageActiveFlag Then
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Escape Then
                If e.KeyCode = Keys.Enter Then
                    Dim iTemp As Integer
                    Dim tmpstr As String
                    Try
                        tmpstr = TB_SlaveID.Text
                        iTemp = tmpstr.IndexOf("h")
                        If iTemp > -1 Then
                            tmpstr = tmpstr.Substring(0, iTemp)
                        End If
                        iTemp = Dic.Hex2Int(12, tmpstr, 2)
                        If iTemp = -1 Then Exit Try
                        tmpstr = Dic.Int2Bin(12, iTemp)
                        iTemp = Dic.Bin2Int(8, tmpstr.Substring(1, 8))
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, iTemp)
                        ' Multiplier 32 and mask &HFF1F clear and refill only word bits 7..5. For
                        ' example, a group of "101" becomes &H00A0.
                        iTemp = Dic.Bin2Int(16, tmpstr.Substring(9, 3)) * 32
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, (m_iCANIDLSB And &HFF1F) Or iTemp)

                        NeedNoReset = False
                    Catch ex As Exception
                        'do nothing at all
                    End Try
                End If
                'Modify Flag
                m_bSlaveIDModify = False
                GB_CANID.Focus()
            Else
                'Modify Flag
                m_bSlaveIDModify = True
            End If
        End If
    End Sub

    Private Sub TB_Timeout_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_Timeout.KeyDown
        If PageActiveFlag Then
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Escape Then
                If e.KeyCode = Keys.Enter Then
                    Dim iTemp As Integer
                    Try
                        ' The entered value is divided by 10 and rounded by Math.Round, which
                        ' rounds halves to even: 125 stores 12 and 135 stores 14. Non-numeric text
                        ' makes CInt throw, and the Catch skips the write.
                        iTemp = CInt(Math.Round(CInt(TB_Timeout.Text) / 10))
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, iTemp)

                        NeedNoReset = False
                    Catch ex As Exception
                        'do nothing at all
                    End Try
                End If
                'Modify Flag
                m_bTimeOutModify = False
                GB_CANID.Focus()
            Else
                'Modify Flag
                m_bTimeOutModify = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checking the box sets bits 7 and 0 of the cached configuration byte and unchecking clears
    ''' both; the other bits come from the last cached value.
    ''' </summary>
    Private Sub CB_SpecialMode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_SpecialMode.Click
        If PageActiveFlag Then
            If CB_SpecialMode.Checked Then
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, m_iCANCfg Or &H81)
            Else
                Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, m_iCANCfg And Not &H81)
            End If
            NeedNoReset = False
        End If
    End Sub

    ''' <summary>
    ''' Reads the six values by address from the supplied memory map rather than the page's map. It
    ''' writes a table of name, address and value, then the decoded identifiers, timeout and special
    ''' mode, and always returns True.
    ''' </summary>
    Public Overrides Function FormatHTML(ByRef rFile As StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean
        Dim mem_map0, mem_map1, mem_map2, mem_map3, mem_map4, mem_map5 As ND30Cfg.C_ND30MemoryMap.T_MemoryMap
        Dim iTemp As Integer
        Dim sHex As String
        Dim sTime As String
        Dim sID As String
        mem_map0 = MemMap.getMapContent(&HFF3B, C_NBMap.E_ObjSize.ND_BYTE) 'cANTime
        mem_map1 = MemMap.getMapContent(&HFF39, C_NBMap.E_ObjSize.ND_BYTE) 'cANMaster
        mem_map2 = MemMap.getMapContent(&HFF3A, C_NBMap.E_ObjSize.ND_BYTE) 'cANSlave
        mem_map3 = MemMap.getMapContent(&HFED2, C_NBMap.E_ObjSize.ND_WORD) 'cANIDLSB
        mem_map4 = MemMap.getMapContent(&HFF16, C_NBMap.E_ObjSize.ND_BYTE) 'cANTimeout
        mem_map5 = MemMap.getMapContent(&HFF11, C_NBMap.E_ObjSize.ND_BYTE) 'cANCfg

        'Page Title
        rFile.WriteLine("<h3>" & getTitle() & "</h3>")
        'Map
        rFile.WriteLine("<table border=1 cellpadding=5>")
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<th>Register<th>Address<th>Value")
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & mem_map0.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, mem_map0.iAddr))
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(8, mem_map0.iContent))
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & mem_map1.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, mem_map1.iAddr))
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(8, mem_map1.iContent))
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & mem_map2.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, mem_map2.iAddr))
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(8, mem_map2.iContent))
        rFile.WriteLine("<tr>")
        ' The timeout row comes before the ID word row, which differs from the slot order.
        rFile.WriteLine("<td>" & mem_map4.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, mem_map4.iAddr))
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(8, mem_map4.iContent))
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & mem_map3.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, mem_map3.iAddr))
        ' The ID word is printed in binary as two 8-bit groups, so the three identifier groups can
        ' be read directly.
        sHex = Dic.Int2Bin(16, mem_map3.iContent)
        rFile.WriteLine("<td>B'" & sHex.Substring(0, 8) & " " & sHex.Substring(8, 8))
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & mem_map5.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, mem_map5.iAddr))
        ' The configuration byte is printed in binary rather than hex, so bit 7 and bit 0 are
        ' visible.
        rFile.WriteLine("<td>B'" & Dic.Int2Bin(8, mem_map5.iContent))
        ' The decoded lines that follow are written as paragraphs inside one cell spanning all
        ' three columns.
        rFile.WriteLine("<tr><td colspan=3>")
        'save variable
        m_iCANTime = mem_map0.iContent
        m_iCANMaster = mem_map1.iContent
        m_iCANSlave = mem_map2.iContent
        m_iCANIDLSB = mem_map3.iContent
        m_iCANTimeout = mem_map4.iContent
        m_iCANCfg = mem_map5.iContent

        'TimeID
        'Green Zone
        sTime = Dic.Int2Bin(8, m_iCANTime)
        sID = Dic.Int2Bin(16, m_iCANIDLSB).Substring(0, 3)
        iTemp = Dic.Bin2Int(12, sTime + sID)
        'Show Data
        If m_iCANTime = 0 Then
            sHex = "-"
        Else
            sHex = Dic.Int2Hex(12, iTemp) & "h"
        End If
        rFile.WriteLine("<p>" & L_TimeID.Text & " : " & sHex & " </p>")
        'MasterID
        'Green Zone
        sTime = Dic.Int2Bin(8, m_iCANMaster)
        sID = Dic.Int2Bin(16, m_iCANIDLSB).Substring(3, 3)
        iTemp = Dic.Bin2Int(12, sTime + sID)
        'Show Data
        If m_iCANMaster = 0 Then
            sHex = "-"
        Else
            sHex = Dic.Int2Hex(12, iTemp) & "h"
        End If
        rFile.WriteLine("<p>" & L_MasterID.Text & " : " & sHex & " </p>")
        'SlaveID
        'Green Zone
        sTime = Dic.Int2Bin(8, m_iCANSlave)
        sID = Dic.Int2Bin(16, m_iCANIDLSB).Substring(8, 3)
        iTemp = Dic.Bin2Int(12, sTime + sID)
        'Show Data
        If m_iCANSlave = 0 Then
            sHex = "-"
        Else
            sHex = Dic.Int2Hex(12, iTemp) & "h"
        End If
        rFile.WriteLine("<p>" & L_SlaveID.Text & " : " & sHex & " </p>")
        'Timeout
        sHex = (m_iCANTimeout * 10).ToString("0")
        rFile.WriteLine("<p>" & L_Timeout.Text & " : " & sHex & " </p>")
        'Specialmode - Busspeed
        If (m_iCANCfg And &H80) <> 0 Then
            rFile.WriteLine("<p>" & CB_SpecialMode.Text & " : Yes</p>")
        Else
            rFile.WriteLine("<p>" & CB_SpecialMode.Text & " : No</p>")
        End If
        rFile.WriteLine("<p></p>")

        rFile.WriteLine("</table>")

        Return True
    End Function

End Class
