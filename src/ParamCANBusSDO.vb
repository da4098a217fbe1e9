''' <summary>
''' Shows and edits a CAN command identifier and a service-selection mask held in three local
''' parameter objects: a byte at 65336, a word at 65234 and a word at 65260. ParamActive registers
''' these objects each time the page becomes active. ParamUpdate then reads them, builds an 11-digit
''' binary command ID from the byte plus three bits of the first word, shows it with the answer ID
''' (command + 1), and refreshes the check boxes and bit labels through CheckingCANServiceSel. Edits
''' flow back the other way: Enter in the command box, or a click on a service check box, writes to
''' the map and clears NeedNoReset. ParamUpdate reports that flag once and then sets it again.
''' FormatHTML renders the same values from a memory map as an HTML report.
''' </summary>
Public Class ParamCANBusSDO
    Inherits C_ParamPage

    '----------------------------------------------------------------------------
    '-- Variablen
    Private m_iCANService As Integer
    ''' <summary>
    ''' Word read from slot 2. Only three of its bits enter the command ID; KeyDown rewrites just
    ''' those three and keeps the rest.
    ''' </summary>
    Private m_iCANIDLSB As Integer
    ''' <summary>
    ''' Bit mask read from slot 3: bit n set means the check box whose Tag is n is checked.
    ''' </summary>
    Private m_iCANServiceSel As Integer
    ''' <summary>
    ''' True while the user is typing in TB_CommandID, so ParamUpdate leaves the box alone. It is
    ''' cleared by Enter, Escape, leaving the box or page, and ParamActive.
    ''' </summary>
    Private m_bCmdIDModify As Boolean = False

    '----------------------------------------------------------------------------
    '-- Konstruktur
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        ' Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    ''' <summary>
    ''' Slot numbers 1 to 3 are the indexes used by ParamUpdate, TB_CommandID_KeyDown and
    ''' ChangeCANServiceSel with getData/setData. Renumbering here means renumbering there as well.
    ''' </summary>
    Public Overrides Sub ParamActive()
        ' muss auch bei jedem Aufruf der Funktion die uebergebbaren Parameter neu initialisieren
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 3)        ' Anzahl der Parameter

        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 65336, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65234, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 65260, C_NBMap.E_ObjSize.ND_WORD)

        Call MyBase.ParamActive()               ' rufe ParamActive Methode der Basisklasse auf damit PageActiveFlag auch gesetzt gie den Eigenschaften

        ' Drops any edit state left from an earlier activation, so the next ParamUpdate fills the
        ' command box.
        m_bCmdIDModify = False
    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        Dim iCanCommandID As Integer
        Dim l_bNeedNoReset As Boolean

        ' An invalid map shows "--", while "-" below means the service byte is zero.
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then            ' zeigen von CAN-ID
            m_iCANService = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iCANIDLSB = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iCANServiceSel = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)

            Dim sCanServHB As String
            Dim sCanServLB As String

            sCanServHB = Dic.Int2Bin(8, m_iCANService)
            ' Takes characters 11 to 13 of the 16-character string. These are the three bits that
            ' KeyDown writes back with ×4 and mask 65507.
            sCanServLB = Dic.Int2Bin(16, m_iCANIDLSB).Substring(11, 3)
            ' The 8 characters of the byte followed by the 3 characters from the word form one
            ' 11-digit binary number. For example, "00100100" & "011" gives "00100100011".
            iCanCommandID = (Dic.Bin2Int(12, sCanServHB & sCanServLB))

            ' Only the command box is protected during editing. The answer box below is always
            ' refreshed.
            If m_bCmdIDModify = False Then
                If m_iCANService = 0 Then
                    Me.TB_CommandID.Text = "-"
                Else
                    Me.TB_CommandID.Text = Dic.Int2Hex(12, iCanCommandID) & "h"
                End If
            End If

            If m_iCANService = 0 Then
                Me.TB_AnswerID.Text = "-"
            Else
                ' The answer ID is always the command ID plus one, so a command of 123h shows an
                ' answer of 124h.
                Me.TB_AnswerID.Text = Dic.Int2Hex(12, iCanCommandID + 1) & "h"
            End If

            Call CheckingCANServiceSel()

        Else
            Me.TB_AnswerID.Text = "--"
            Me.TB_CommandID.Text = "--"
        End If

        ' Returns the flag as it stood, then sets it to True. An edit therefore makes exactly one
        ' later call return False.
        l_bNeedNoReset = Me.NeedNoReset
        Me.NeedNoReset = True       ' reset Flag
        Return (l_bNeedNoReset)
    End Function

    Private Sub TB_CommandID_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_CommandID.Enter
        If Me.PageActiveFlag Then
            m_bCmdIDModify = True
        End If
    End Sub

    Private Sub TB_CommandID_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_CommandID.Leave
        If Me.PageActiveFlag Then
            m_bCmdIDModify = False
        End If
    End Sub

    ''' <summary>
    ''' Enter writes the typed ID to the map. Escape discards it. Both end editing, and any other
    ''' key marks editing as in progress.
    ''' </summary>
    Private Sub TB_CommandID_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_CommandID.KeyDown
        If Me.PageActiveFlag Then
            If e.KeyCode = System.Windows.Forms.Keys.Enter Or e.KeyCode = System.Windows.Forms.Keys.Escape Then
                If e.KeyCode = System.Windows.Forms.Keys.Enter Then
                    Dim iCanCmd, iCanServiceHigh, iCanServiceLow As Integer
                    Dim strBinary As String

                    Try
                        strBinary = Me.TB_CommandID.Text
                        ' Removes everything from the first "h", so the "h"-suffixed form the page
                        ' displays can be confirmed unchanged.
                        iCanCmd = strBinary.IndexOf("h")
                        If iCanCmd > -1 Then
                            strBinary = strBinary.Substring(0, iCanCmd)
                        End If

                        iCanCmd = Dic.Hex2Int(12, strBinary, 2)
                        ' A result of -1 is treated as invalid input and nothing is written.
                        ' Exceptions are swallowed too; in both cases editing still ends below.
                        If iCanCmd = -1 Then Exit Try
                        strBinary = Dic.Int2Bin(12, iCanCmd)
                        ' Character 0 of the 12-digit string is dropped and characters 1 to 8
                        ' become the service byte, so only 11 digits survive. For example,
                        ' "000100100011" gives "00100100".
                        iCanServiceHigh = Dic.Bin2Int(8, strBinary.Substring(1, 8))
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, iCanServiceHigh)

                        ' The last three characters, times 4, land at bit positions 2 to 4. For
                        ' example, "011" = 3 becomes 12.
                        iCanServiceLow = Dic.Bin2Int(16, strBinary.Substring(9, 3)) * 4

                        ' And binds tighter than Or. 65507 is 65535 − 28, which clears bits 2 to 4
                        ' (4+8+16) before the new bits are ORed in.
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, m_iCANIDLSB And 65507 Or iCanServiceLow)
                        ' Makes the next ParamUpdate return False.
                        Me.NeedNoReset = False
                    Catch ex As Exception
                    End Try
                End If
                m_bCmdIDModify = False
                ' Moving focus to the group box takes it out of the text box, so ParamUpdate may
                ' refill it.
                Me.GB_CANID.Focus()
            Else
                m_bCmdIDModify = True
            End If
        End If
    End Sub

    Private Sub ParamCanNovServDaten_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        m_bCmdIDModify = False
    End Sub

    ''' <summary>
    ''' Fills an 11-entry label array from the bits, then overwrites its first entries with names of
    ''' the selected services. It also syncs the check boxes with m_iCANServiceSel.
    ''' </summary>
    Private Sub CheckingCANServiceSel()
        Dim cb As CheckBox
        Dim lb As Label
        Dim CollectionEnum As IEnumerator
        Dim StrAr(10) As String
        Dim i, iNumVar As Integer

        ' Entries 0 to 2 take bits 2 to 4 of the word, the same bits that feed the command ID.
        For i = 0 To 2
            If m_iCANIDLSB And CType(2 ^ (i + 2), Integer) Then
                StrAr(i) = "1"
            Else
                StrAr(i) = "0"
            End If
        Next

        ' Entries 3 to 10 take bits 0 to 7 of the service byte.
        For i = 3 To 10
            If m_iCANService And CType(2 ^ (i - 3), Integer) Then
                ' Hier alle die auf 1 stehen
                StrAr(i) = "1"
            Else
                ' hier alle die auf 0 stehen
                StrAr(i) = "0"
            End If
        Next

        iNumVar = 0
        Me.GB_CANServiceSel.Controls.GetEnumerator.Reset()
        CollectionEnum = Me.GB_CANServiceSel.Controls.GetEnumerator()
        ' Every control in GB_CANServiceSel is treated as a CheckBox whose Tag is its bit number.
        For Each cb In Me.GB_CANServiceSel.Controls
            If (m_iCANServiceSel And CInt(2 ^ CInt(cb.Tag))) Then
                cb.Checked = True
                ' Each selected box replaces the next entry, from index 0 up, in the order of the
                ' Controls collection. For example, with only tags 0 and 2 set, two entries become
                ' "D1" and "D3" and the rest keep their digits. At most 11 names fit.
                If (iNumVar < 11) Then
                    Select Case CInt(cb.Tag)
                        Case 0
                            StrAr(iNumVar) = "D1" : Exit Select
                        Case 1
                            StrAr(iNumVar) = "D2" : Exit Select
                        Case 2
                            StrAr(iNumVar) = "D3" : Exit Select
                        Case 3
                            StrAr(iNumVar) = "D4" : Exit Select
                        Case 4
                            StrAr(iNumVar) = "D5" : Exit Select
                        Case 5
                            StrAr(iNumVar) = "D6" : Exit Select
                        Case 6
                            StrAr(iNumVar) = "D7" : Exit Select
                        Case 7
                            StrAr(iNumVar) = "D8" : Exit Select
                        Case 8
                            StrAr(iNumVar) = "T8" : Exit Select
                        Case 9
                            StrAr(iNumVar) = "T7" : Exit Select
                        Case 10
                            StrAr(iNumVar) = "T6" : Exit Select
                        Case 11
                            StrAr(iNumVar) = "T5" : Exit Select
                        Case 12
                            StrAr(iNumVar) = "G2" : Exit Select
                        Case 13
                            StrAr(iNumVar) = "G6" : Exit Select
                        Case 14
                            StrAr(iNumVar) = "G7" : Exit Select
                        Case 15
                            StrAr(iNumVar) = "G10" : Exit Select
                    End Select
                    iNumVar += 1
                End If
            Else
                cb.Checked = False
            End If
        Next

        ' Each label's Tag selects the array entry it shows, 0 to 10.
        For Each lb In Me.GB_BitID.Controls
            lb.Text = StrAr(CType(lb.Tag, Integer))
        Next

    End Sub

    ''' <summary>
    ''' Rebuilds the whole mask from the boxes rather than toggling one bit. For example, boxes
    ''' tagged 1 and 3 checked give 2 + 8 = 10.
    ''' </summary>
    Private Sub ChangeCANServiceSel()
        Dim cb As CheckBox
        Dim iTmp As Integer = 0

        For Each cb In Me.GB_CANServiceSel.Controls
            If cb.Checked Then
                iTmp += CInt(2 ^ CInt(cb.Tag))
            End If
        Next

        Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, iTmp)
        Me.NeedNoReset = False
    End Sub

    ''' <summary>
    ''' All sixteen click handlers share ChangeCANServiceSel. They use Click, so setting Checked in
    ''' code does not write back.
    ''' </summary>
    Private Sub CB_ServSel0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_ServSel0.Click
        Call ChangeCANServiceSel()
    End Sub

    Private Sub CB_ServSel1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_ServSel1.Click
        Call ChangeCANServiceSel()
    End Sub

    Private Sub CB_ServSel2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_ServSel2.Click
        Call ChangeCANServiceSel()
    End Sub

    Private Sub CB_ServSel3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_ServSel3.Click
        Call ChangeCANServiceSel()
    End Sub

    Private Sub CB_ServSel4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_ServSel4.Click
        Call ChangeCANServiceSel()
    End Sub

    Private Sub CB_ServSel5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_ServSel5.Click
        Call ChangeCANServiceSel()
    End Sub

    Private Sub CB_ServSel6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_ServSel6.Click
        Call ChangeCANServiceSel()
    End Sub

    Private Sub CB_ServSel7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_ServSel7.Click
        Call ChangeCANServiceSel()
    End Sub

    Private Sub CB_ServSel8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_ServSel8.Click
        Call ChangeCANServiceSel()
    End Sub

    Private Sub CB_ServSel9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_ServSel9.Click
        Call ChangeCANServiceSel()
    End Sub

    Private Sub CB_ServSel10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_ServSel10.Click
        Call ChangeCANServiceSel()
    End Sub

    Private Sub CB_ServSel11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_ServSel11.Click
        Call ChangeCANServiceSel()
    End Sub

    Private Sub CB_ServSel12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_ServSel12.Click
        Call ChangeCANServiceSel()
    End Sub

    Private Sub CB_ServSel13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_ServSel13.Click
        Call ChangeCANServiceSel()
    End Sub

    Private Sub CB_ServSel14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_ServSel14.Click
        Call ChangeCANServiceSel()
    End Sub

    Private Sub CB_ServSel15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_ServSel15.Click
        Call ChangeCANServiceSel()
    End Sub

    ''' <summary>
    ''' Produces the report from MemMap, not from the live page. Along the way it overwrites the
    ''' three fields and updates the page's boxes and labels.
    ''' </summary>
    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean
        Dim iIndex As Integer
        Dim cMemLine, cMemLine1, cMemLine2 As C_ND30MemoryMap.T_MemoryMap
        Dim lbl As Label
        Dim strNum As String
        Dim strBinary As String
        Dim strLSB As String
        Dim dummy As Integer
        Dim strArray(10) As String

        ' Same addresses and sizes as the objects registered in ParamActive.
        cMemLine = MemMap.getMapContent(65336, C_NBMap.E_ObjSize.ND_BYTE)
        cMemLine1 = MemMap.getMapContent(65234, C_NBMap.E_ObjSize.ND_WORD)
        cMemLine2 = MemMap.getMapContent(65260, C_NBMap.E_ObjSize.ND_WORD)

        rFile.WriteLine("<h3>" & getTitle() & "</h3>")                          ' Eigene Bezeichnung wird eingetragen!

        rFile.WriteLine("<table border=1 cellpadding=5>")
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<th>Register<th>Address<th>Value")

        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & cMemLine.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, cMemLine.iAddr))
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(8, cMemLine.iContent))
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & cMemLine1.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, cMemLine1.iAddr))
        strNum = Dic.Int2Bin(16, cMemLine1.iContent)
        ' Word values are printed as two groups of 8 binary characters.
        rFile.WriteLine("<td>B'" & strNum.Substring(0, 8) & " " & strNum.Substring(8, 8))
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & cMemLine2.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, cMemLine2.iAddr))
        strNum = Dic.Int2Bin(16, cMemLine2.iContent)
        rFile.WriteLine("<td>B'" & strNum.Substring(0, 8) & " " & strNum.Substring(8, 8))

        ' cell for can id

        rFile.WriteLine("<tr><td colspan=3>")

        ' Loads the report values into the page fields, because CheckingCANServiceSel reads only
        ' those fields.
        m_iCANService = cMemLine.iContent
        m_iCANIDLSB = cMemLine1.iContent
        m_iCANServiceSel = cMemLine2.iContent

        strBinary = Dic.Int2Bin(8, m_iCANService)
        strLSB = Dic.Int2Bin(16, m_iCANIDLSB).Substring(11, 3)
        dummy = Dic.Bin2Int(12, strBinary & strLSB)

        If m_iCANService = 0 Then
            strNum = "-"
        Else
            strNum = Dic.Int2Hex(12, dummy) & "h"
        End If
        rFile.WriteLine("<p>" & L_CommandID.Text & " : " & strNum & " </p>")

        If m_iCANService = 0 Then
            strNum = "-"
        Else
            strNum = Dic.Int2Hex(12, dummy + 1) & "h"
        End If
        rFile.WriteLine("<p>" & L_AnswerID.Text & " : " & strNum & " </p>")


        ' cell for can BitID

        rFile.WriteLine("<p>" & GB_BitID.Text & " :</p>")

        ' Rewrites the check boxes and GB_BitID labels, which are then read back for the table.
        Call CheckingCANServiceSel()

        rFile.WriteLine("<table border=1 cellpadding=5>")
        rFile.WriteLine("<tr>")

        For Each lbl In Me.GB_BitID.Controls
            strArray(CType(lbl.Tag, Integer)) = "<th>" & lbl.Text
        Next

        strNum = String.Empty
        ' Prepending reverses the order, so entry 10 becomes the leftmost header cell and entry 0
        ' the rightmost.
        For iIndex = 0 To 10

            strNum = strArray(iIndex) & strNum
        Next
        rFile.WriteLine(strNum)

        rFile.WriteLine("</table>")
        rFile.WriteLine("<p></p>")
        ' Closes the outer table opened at the top of the report.
        rFile.WriteLine("</table>")

        Return (True)
    End Function
End Class
