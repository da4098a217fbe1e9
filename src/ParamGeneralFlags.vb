' Shows and edits a device's general flag bits on a settings page: a flags byte and a control
' word, exchanged through local slots 1 and 2 of the base page's map. ParamActive registers both
' slots. ParamUpdate reads them into the two cached fields and sets the controls from single bits.
' Each click handler writes back the cached value with one bit changed. FormatHTML decodes the
' same two registers from a memory map into an HTML report.
Partial Public Class ParamGeneralFlags

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        'Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    ''' <summary>
    ''' Last flags byte read from local slot 1. Handlers set or clear one bit of this copy, so every
    ''' other bit is written back as it was read.
    ''' </summary>
    Private m_iSwVersion As Integer
    ''' <summary>
    ''' Last control word read from local slot 2. Only bit 3 (master/slave) is used.
    ''' </summary>
    Private m_iSteuerBits As Integer

    Public Overrides Sub ParamActive()
        ' The slot count is set first, so that slot indices 1 and 2 exist before setObj fills
        ' them.
        MyBase.Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 2)

        ' 65341 is &HFF3D and 65184 is &HFEA0, the same addresses that FormatHTML reads, as a byte
        ' and a word.
        MyBase.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 65341, C_NBMap.E_ObjSize.ND_BYTE)
        MyBase.Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65184, C_NBMap.E_ObjSize.ND_WORD)

        MyBase.ParamActive()

    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        ' Users below level 1 see the parallel-operation group but cannot change it.
        If C_ParamPage.Dic.GetCurrentUserLevel >= 1 Then
            GB_Parallel.Enabled = True
        Else
            GB_Parallel.Enabled = False
        End If


        ' If the map is not valid, the controls and cached fields keep their earlier values, and
        ' True is still returned.
        If MyBase.Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            m_iSwVersion = MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iSteuerBits = MyBase.Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)

            ' ||Motorkabel||
            If (m_iSwVersion And &H8) <> 0 Then ' BIT-3 gesetzt
                ' The sense is inverted: a set bit 3 unchecks the box. For example, &H28 has bits
                ' 3 and 5 set, which gives an unchecked motor-cable box and a checked sync box.
                Me.CB_MotorKabel.Checked = False
            Else
                Me.CB_MotorKabel.Checked = True
            End If

            ' ||Ixt-Fehler||
            If (m_iSwVersion And &H10) <> 0 Then ' BIT-4 gesetzt
                Me.CB_I2tFehler.Checked = True
            Else
                Me.CB_I2tFehler.Checked = False
            End If

            ' ||Synchron/Parallelbetrieb||
            If (m_iSwVersion And &H20) <> 0 Then ' BIT-5 gesetzt
                CB_SynchronParallel.Checked = True

                RB_SyncMaster.Enabled = True
                RB_SyncSlave.Enabled = True
                ' Bit 3 of the control word clear means master, and set means slave.
                If (m_iSteuerBits And &H8) = 0 Then ' BIT-3 = 0
                    RB_SyncMaster.Checked = True
                Else
                    RB_SyncSlave.Checked = True
                End If
            Else
                ' With bit 5 clear, neither role applies, so both radio buttons are disabled and
                ' cleared.
                CB_SynchronParallel.Checked = False
                RB_SyncMaster.Enabled = False
                RB_SyncSlave.Enabled = False
                RB_SyncMaster.Checked = False
                RB_SyncSlave.Checked = False
            End If
        End If
        Return True
    End Function

    Private Sub CB_MotorKabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_MotorKabel.Click
        ' Writes happen only while the page is flagged active.
        If Me.PageActiveFlag Then
            ' ||Motorkabel||
            If CB_MotorKabel.Checked Then
                ' Checked clears bit 3, mirroring the inverted read. From &H28, this writes &H20.
                MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, (m_iSwVersion And Not &H8))
            Else
                MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, (m_iSwVersion Or &H8))
            End If
        End If
    End Sub

    Private Sub CB_I2tFehler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_I2tFehler.Click
        If Me.PageActiveFlag Then
            ' ||Ixt-Fehler||
            If CB_I2tFehler.Checked Then
                ' Unlike the motor-cable bit, checked here means bit 4 is set.
                MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, (m_iSwVersion Or &H10))
            Else
                MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, (m_iSwVersion And Not &H10))
            End If
        End If
    End Sub

    Private Sub CB_SynchronParallel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_SynchronParallel.Click
        If Me.PageActiveFlag Then
            ' ||Synchron/Parallelbetrieb||
            If CB_SynchronParallel.Checked Then
                ' Only bit 5 is written here. This handler does not change whether the radio
                ' buttons are enabled.
                MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, m_iSwVersion Or &H20)
            Else
                MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, m_iSwVersion And Not &H20)
            End If
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both buttons and decides by which one is checked after the click. If
    ''' neither is checked, nothing is written.
    ''' </summary>
    Private Sub RB_All_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_SyncMaster.Click, RB_SyncSlave.Click
        If Me.PageActiveFlag Then
            ' ||SYN-MASTER/SLAVE||
            If Me.RB_SyncMaster.Checked Then
                MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, m_iSteuerBits And Not &H8)
            ElseIf Me.RB_SyncSlave.Checked Then
                MyBase.Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, m_iSteuerBits Or &H8)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads from the memory map passed in, not from the page's live map.
    ''' </summary>
    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean

        Dim rVar0 As C_ND30MemoryMap.T_MemoryMap
        Dim rVar9 As C_ND30MemoryMap.T_MemoryMap

        rVar0 = MemMap.getMapContent(&HFF3D, C_NBMap.E_ObjSize.ND_BYTE)
        rVar9 = MemMap.getMapContent(&HFEA0, C_NBMap.E_ObjSize.ND_WORD)

        rFile.WriteLine("<h3>" + Me.getTitle + "</h3>")
        rFile.WriteLine("<table border=1 cellpadding=5>")
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<th>Register<th>Address<th>Value")

        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" + rVar0.sName)
        rFile.WriteLine("<td>0x" + ND30Cfg.C_ParamPage.Dic.Int2Hex(16, rVar0.iAddr))
        rFile.WriteLine("<td>B'" + ND30Cfg.C_ParamPage.Dic.Int2Bin(8, rVar0.iContent))

        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" + rVar9.sName)
        rFile.WriteLine("<td>0x" + ND30Cfg.C_ParamPage.Dic.Int2Hex(16, rVar9.iAddr))
        Dim sValue As String
        sValue = ND30Cfg.C_ParamPage.Dic.Int2Bin(16, rVar9.iContent)
        ' Int2Bin must return at least 16 characters. The string is split into two bytes, so
        ' "0000000000001000" prints as "00000000 00001000".
        rFile.WriteLine("<td>B'" + sValue.Substring(0, 8) + " " + sValue.Substring(8, 8))

        rFile.WriteLine("<tr><td colspan=3>")
        ' Overwrites the cached fields that the click handlers later build their writes from.
        m_iSwVersion = rVar0.iContent
        m_iSteuerBits = rVar9.iContent

        ' ||Motorkabel||
        If (m_iSwVersion And &H8) <> 0 Then ' BIT-3 gesetzt
            rFile.WriteLine("<p>" + Me.CB_MotorKabel.Text + ": No</p>")
        Else
            rFile.WriteLine("<p>" + Me.CB_MotorKabel.Text + ": Yes</p>")
        End If

        ' ||Ixt-Fehler||
        If (m_iSwVersion And &H10) <> 0 Then ' BIT-4 gesetzt
            rFile.WriteLine("<p>" + Me.CB_I2tFehler.Text + ": Yes</p>")
        Else
            rFile.WriteLine("<p>" + Me.CB_I2tFehler.Text + ": No</p>")
        End If

        ' ||Synchron/Parallelbetrieb||
        If (m_iSwVersion And &H20) <> 0 Then ' BIT-5 gesetzt
            ' The opening parenthesis is closed on the next line, with the master or slave label.
            rFile.WriteLine("<p>" + Me.CB_SynchronParallel.Text + ": Yes(")
            If (m_iSteuerBits And &H8) = 0 Then ' BIT-3 = 0
                rFile.WriteLine(Me.RB_SyncMaster.Text + ")</p>")
            Else
                rFile.WriteLine(Me.RB_SyncSlave.Text + ")</p>")
            End If
        Else
            rFile.WriteLine("<p>" + Me.CB_SynchronParallel.Text + ": No</p>")
        End If
        rFile.WriteLine("<p></p>")


        ' The last cell, which holds all the decoded flags, is closed only by the table end.
        rFile.WriteLine("</table>")

        Return True
    End Function
End Class
