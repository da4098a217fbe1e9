' Shows and edits a one-byte bank value and six word-sized register pointers held at fixed
' addresses, and writes them into an HTML manual section. ParamActive registers the seven
' addresses in the LOCAL part of the map at indices 1 to 7. ParamUpdate is called repeatedly and
' copies the map data into the fields and onto the controls. The change handlers write user
' choices back through the same indices. Pointer values are addresses, shown as a dictionary
' register name when that name is one of the matching combo box items, and as hex otherwise.
' FormatHTML reads the same addresses from a memory map instead and reuses the same fields.
Option Strict On
Option Explicit On 

Imports System.IO
Imports System.Windows.Forms

Public Class ParamSoftwareProgramPointer
    Inherits C_ParamPage

#Region "Attributes"

    ''' <summary>
    ''' Cached copy of map index 1 (a byte), filled by ParamUpdate and also overwritten by
    ''' FormatHTML.
    ''' </summary>
    Private m_iBank As Integer

    ''' <summary>
    ''' Cached word values for map indices 2 to 7, in declaration order; each holds a register
    ''' address that SearchInComboBox turns into display text.
    ''' </summary>
    Private m_iFrg102us As Integer
    Private m_iFrg512us As Integer
    Private m_iFrg512usA As Integer
    Private m_iFrg512usB As Integer
    Private m_iFrgSPS As Integer
    Private m_iFrgInit As Integer

#End Region

#Region "New Style"

    ''' <summary>
    ''' The dictionary and map go to the base page before the designer builds the controls, because
    ''' the handlers and updates reach them through Dic and Map.
    ''' </summary>
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
        VisibleAbUserLevel = 1
    End Sub

#End Region

#Region "Overrides of page functionality"

#Region "Activate"

    'only this page is activated
    Public Overrides Sub ParamActive()
        ' These index numbers are the contract for ParamUpdate and the change handlers, which read
        ' and write by index only. A new slot needs a larger max index, and the addresses must
        ' stay in step with the ones FormatHTML reads.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 7)
        ' Only index 1 is byte-sized, which is why the bank is formatted with Int2Hex(8, ...) and
        ' the others with Int2Hex(16, ...).
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 65287, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65230, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 65198, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 65224, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, 65226, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, 65186, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, 65188, C_NBMap.E_ObjSize.ND_WORD)
        ' update this page
        MyBase.ParamActive()
    End Sub

#End Region

#Region "Update"

    ' This Fucntion is called from the Statemachine to update this page.
    Public Overrides Function ParamUpdate() As Boolean
        Dim strBank As String = ""

        ' When the LOCAL data is not valid, nothing is read and the controls keep their previous
        ' text, yet the function still reports success.
        If (Map.isValid(C_NBMap.E_MainIndex.LOCAL)) Then
            ' get data
            m_iBank = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)

            m_iFrg102us = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iFrg512us = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            m_iFrg512usA = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            m_iFrg512usB = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)
            m_iFrgSPS = Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)
            m_iFrgInit = Map.getData(C_NBMap.E_MainIndex.LOCAL, 7)

            ' The refresh is skipped while the up-down has focus, so text the user is typing is
            ' not overwritten; the key handler moves focus away to let updates resume.
            If (Not DUD_Bank.Focused) Then
                Dic.Int2Hex(8, m_iBank, strBank)
                DUD_Bank.Text = strBank
            End If

            ' An open drop-down is left alone so the list the user is browsing does not change
            ' under them; the same rule holds for the five boxes below.
            If (Not CB_Frg102us.DroppedDown) Then
                CB_Frg102us.Text = SearchInComboBox(m_iFrg102us, CB_Frg102us)
            End If

            If (Not CB_Frg512us.DroppedDown) Then
                CB_Frg512us.Text = SearchInComboBox(m_iFrg512us, CB_Frg512us)
            End If

            If (Not CB_Frg512usA.DroppedDown) Then
                CB_Frg512usA.Text = SearchInComboBox(m_iFrg512usA, CB_Frg512usA)
            End If

            If (Not CB_Frg512usB.DroppedDown) Then
                CB_Frg512usB.Text = SearchInComboBox(m_iFrg512usB, CB_Frg512usB)
            End If

            If (Not CB_FrgSPS.DroppedDown) Then
                CB_FrgSPS.Text = SearchInComboBox(m_iFrgSPS, CB_FrgSPS)
            End If

            If (Not CB_FrgInit.DroppedDown) Then
                CB_FrgInit.Text = SearchInComboBox(m_iFrgInit, CB_FrgInit)
            End If
        End If
        ' everything worked fine
        Return True
    End Function

#End Region

#End Region

#Region "User defined Functions"

    ''' <summary>
    ''' Looks up the register name for an address. The dictionary gives "---" when no register
    ''' matches, and then the address is returned as hex text. Otherwise the name is returned only
    ''' if it exactly equals one of the items (String.Compare is case-sensitive here). If the loop
    ''' reaches the last item without a match, the hex text is returned instead. With an empty item
    ''' list the loop never runs and the result is an empty string.
    ''' </summary>
    Private Function SearchInComboBox(ByVal iValue As Integer, ByRef cComboBox As ComboBox) As String
        Dim strRegisterName As String = Dic.RegisterByAddress(iValue, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.ALL).Name
        Dim i As Integer
        If strRegisterName = "---" Then
            strRegisterName = Dic.Int2Hex(16, iValue)
            Return strRegisterName
        ElseIf strRegisterName <> "---" Then
            For i = 0 To cComboBox.Items.Count - 1
                If (String.Compare(strRegisterName, cComboBox.Items.Item(i).ToString)) = 0 Then
                    Return strRegisterName
                End If
                If i = cComboBox.Items.Count - 1 Then
                    strRegisterName = Dic.Int2Hex(16, iValue)
                    Return strRegisterName
                End If
            Next
        End If
        Return ""
    End Function

    ''' <summary>
    ''' This is the reverse of SearchInComboBox: the selected item's text is mapped back to a
    ''' register address through the dictionary. It returns -1 when nothing is selected or the name
    ''' is unknown ("---"), and every caller treats -1 as "write nothing".
    ''' </summary>
    Private Function ComboBoxAction(ByRef cComboBox As ComboBox) As Integer
        If cComboBox.SelectedItem Is Nothing Then Return -1
        Dim strSelectedItem As String = cComboBox.SelectedItem.ToString
        Dim rRegisterDef As C_Dictionary.RegisterDefinition
        rRegisterDef = Dic.RegisterByName(strSelectedItem, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS)
        If rRegisterDef.Name = "---" Then
            Return -1
        Else
            Return rRegisterDef.Adress
        End If
    End Function


    ''' <summary>
    ''' Each combo handler writes the chosen address into its own map index, from 2 here up to 7 for
    ''' CB_FrgInit, in the order set in ParamActive. It acts only while PageActiveFlag is True.
    ''' </summary>
    Private Sub CB_Frg102us_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Frg102us.SelectedIndexChanged
        If PageActiveFlag = True Then
            Dim iAddress As Integer = ComboBoxAction(CB_Frg102us)
            If iAddress = -1 Then Exit Sub
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, iAddress)
        End If
    End Sub

    Private Sub CB_Frg512us_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Frg512us.SelectedIndexChanged
        If PageActiveFlag = True Then
            Dim iAddress As Integer = ComboBoxAction(CB_Frg512us)
            If iAddress = -1 Then Exit Sub
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, iAddress)
        End If
    End Sub

    Private Sub CB_Frg512usA_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Frg512usA.SelectedIndexChanged
        If PageActiveFlag = True Then
            Dim iAddress As Integer = ComboBoxAction(CB_Frg512usA)
            If iAddress = -1 Then Exit Sub
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, iAddress)
        End If
    End Sub

    Private Sub CB_Frg512usB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Frg512usB.SelectedIndexChanged
        If PageActiveFlag = True Then
            Dim iAddress As Integer = ComboBoxAction(CB_Frg512usB)
            If iAddress = -1 Then Exit Sub
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, iAddress)
        End If
    End Sub


    Private Sub CB_FrgSPS_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_FrgSPS.SelectedIndexChanged
        If PageActiveFlag = True Then
            Dim iAddress As Integer = ComboBoxAction(CB_FrgSPS)
            If iAddress = -1 Then Exit Sub
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, iAddress)
        End If
    End Sub

    Private Sub CB_FrgInit_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_FrgInit.SelectedIndexChanged
        If PageActiveFlag = True Then
            Dim iAddress As Integer = ComboBoxAction(CB_FrgInit)
            If iAddress = -1 Then Exit Sub
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 7, iAddress)
        End If
    End Sub


    ''' <summary>
    ''' Parses the selected item as hex by prefixing "&amp;h", so "1F" gives 31, and writes it to
    ''' index 1. A missing selection or a non-hex item throws inside the Try and leaves the map
    ''' unchanged.
    ''' </summary>
    Private Sub DUD_Bank_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD_Bank.SelectedItemChanged
        If PageActiveFlag = True Then
            Dim iBank As Integer
            Try
                iBank = CInt("&h" + DUD_Bank.SelectedItem.ToString)
            Catch ex As Exception
                Exit Sub
            End Try

            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, iBank)
            ' Moving focus off the up-down lets ParamUpdate, which skips a focused DUD_Bank, show
            ' the value read back from the map.
            GB_PgrPointer.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter commits typed text only if its upper-case form is one of the items, so "1f" matches an
    ''' item "1F"; text that is not in the list is dropped. Escape commits nothing. Both keys move
    ''' focus away, so the next update shows the map value again and discards any unaccepted typing.
    ''' </summary>
    Private Sub DUD_Bank_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DUD_Bank.KeyDown
        If PageActiveFlag = True Then
            If (((e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Escape))) Then
                ' value changed	
                If (e.KeyCode = Keys.Enter) Then
                    Dim i As Integer = DUD_Bank.Items.IndexOf(DUD_Bank.Text.ToUpper)
                    If (i >= 0) Then
                        Dim iBank As Integer
                        Try
                            iBank = CInt("&h" + DUD_Bank.Items.Item(i).ToString)
                        Catch ex As Exception
                            Exit Sub
                        End Try
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, iBank)
                    End If
                End If
                GB_PgrPointer.Focus()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Returns True when every entry equals 490. It also returns True for an empty array, because
    ''' the loop then never returns False.
    ''' </summary>
    Private Function SindAlleDummies(ByVal iPnt() As Integer) As Boolean
        Dim i As Integer
        For i = 0 To iPnt.Length - 1
            If iPnt(i) <> 490 Then
                Return False
            End If
        Next
        Return True
    End Function

#End Region


#Region "Formated HTML-Output for the programming manual"


    ''' <summary>
    ''' Builds the manual section from MemMap rather than the live Map, reading the same seven
    ''' addresses and sizes that ParamActive registers.
    ''' </summary>
    Public Overrides Function FormatHTML(ByRef rFile As StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean

        Dim m_rBank As C_ND30MemoryMap.T_MemoryMap
        Dim m_rFrg102us As C_ND30MemoryMap.T_MemoryMap
        Dim m_rFrg512us As C_ND30MemoryMap.T_MemoryMap
        Dim m_rFrg512usA As C_ND30MemoryMap.T_MemoryMap
        Dim m_rFrg512usB As C_ND30MemoryMap.T_MemoryMap
        Dim m_rFrgSPS As C_ND30MemoryMap.T_MemoryMap
        Dim m_rFrgInit As C_ND30MemoryMap.T_MemoryMap

        m_rBank = MemMap.getMapContent(65287, C_NBMap.E_ObjSize.ND_BYTE) 'Register-Bank
        m_rFrg102us = MemMap.getMapContent(65230, C_NBMap.E_ObjSize.ND_WORD)
        m_rFrg512us = MemMap.getMapContent(65198, C_NBMap.E_ObjSize.ND_WORD)
        m_rFrg512usA = MemMap.getMapContent(65224, C_NBMap.E_ObjSize.ND_WORD)
        m_rFrg512usB = MemMap.getMapContent(65226, C_NBMap.E_ObjSize.ND_WORD)
        m_rFrgSPS = MemMap.getMapContent(65186, C_NBMap.E_ObjSize.ND_WORD)
        m_rFrgInit = MemMap.getMapContent(65188, C_NBMap.E_ObjSize.ND_WORD)

        'title
        rFile.WriteLine("<h3>" + Me.getTitle + "</h3>")

        'present values
        m_iBank = m_rBank.iContent
        ' Overwrites the cached fields, so after this call they hold memory-map contents until the
        ' next ParamUpdate runs.
        m_iFrg102us = m_rFrg102us.iContent
        m_iFrg512us = m_rFrg512us.iContent
        m_iFrg512usA = m_rFrg512usA.iContent
        m_iFrg512usB = m_rFrg512usB.iContent
        m_iFrgSPS = m_rFrgSPS.iContent
        m_iFrgInit = m_rFrgInit.iContent

        ' Declaring the bound as 5 gives six slots, 0 to 5. The bank byte is left out, so when all
        ' six pointers equal 490 only "-" is printed, whatever the bank holds.
        Dim iRegisterSet(5) As Integer
        iRegisterSet(0) = m_iFrg102us
        iRegisterSet(1) = m_iFrg512us
        iRegisterSet(2) = m_iFrg512usA
        iRegisterSet(3) = m_iFrg512usB
        iRegisterSet(4) = m_iFrgSPS
        iRegisterSet(5) = m_iFrgInit

        Dim strTemp As String

        'table
        If Not SindAlleDummies(iRegisterSet) Then
            ' One row per register with its name, its address and its content; the rows are
            ' written without closing tags.
            rFile.WriteLine("<table border=1 cellpadding=5>")
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<th>" + "Register" + "<th>" + "Address" + "<th>" + "Value")
            'first row
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" + m_rBank.sName)
            rFile.WriteLine("<td>" + "0x" + Dic.Int2Hex(16, m_rBank.iAddr))
            rFile.WriteLine("<td>" + "0x" + Dic.Int2Hex(8, m_rBank.iContent))
            'seccond row
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" + m_rFrg102us.sName)
            rFile.WriteLine("<td>" + "0x" + Dic.Int2Hex(16, m_rFrg102us.iAddr))
            rFile.WriteLine("<td>" + "0x" + Dic.Int2Hex(16, m_rFrg102us.iContent))
            'third row
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" + m_rFrg512us.sName)
            rFile.WriteLine("<td>" + "0x" + Dic.Int2Hex(16, m_rFrg512us.iAddr))
            rFile.WriteLine("<td>" + "0x" + Dic.Int2Hex(16, m_rFrg512us.iContent))
            'fourth row
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" + m_rFrg512usA.sName)
            rFile.WriteLine("<td>" + "0x" + Dic.Int2Hex(16, m_rFrg512usA.iAddr))
            rFile.WriteLine("<td>" + "0x" + Dic.Int2Hex(16, m_rFrg512usA.iContent))
            'fifths row
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" + m_rFrg512usB.sName)
            rFile.WriteLine("<td>" + "0x" + Dic.Int2Hex(16, m_rFrg512usB.iAddr))
            rFile.WriteLine("<td>" + "0x" + Dic.Int2Hex(16, m_rFrg512usB.iContent))
            'sixth row
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" + m_rFrgSPS.sName)
            rFile.WriteLine("<td>" + "0x" + Dic.Int2Hex(16, m_rFrgSPS.iAddr))
            rFile.WriteLine("<td>" + "0x" + Dic.Int2Hex(16, m_rFrgSPS.iContent))
            'seventh row
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" + m_rFrgInit.sName)
            rFile.WriteLine("<td>" + "0x" + Dic.Int2Hex(16, m_rFrgInit.iAddr))
            rFile.WriteLine("<td>" + "0x" + Dic.Int2Hex(16, m_rFrgInit.iContent))

            'second table in order to have a better layout
            rFile.WriteLine("<tr><td colspan=3>")
            'eighth row
            strTemp = Dic.Int2Hex(8, m_iBank)
            ' The final row spans all three columns and repeats each value under the label shown
            ' on the page. The pointers go through SearchInComboBox, so the text depends on which
            ' items the combo boxes hold at export time, and an empty box yields an empty value.
            rFile.WriteLine("<p>" + L_Bank.Text + " : " + strTemp + " </p>")

            strTemp = SearchInComboBox(m_iFrg102us, CB_Frg102us)
            rFile.WriteLine("<p>" + L_Frg102us.Text + " : " + strTemp + " </p>")

            strTemp = SearchInComboBox(m_iFrg512us, CB_Frg512us)
            rFile.WriteLine("<p>" + L_Frg512us.Text + " : " + strTemp + " </p>")

            strTemp = SearchInComboBox(m_iFrg512usA, CB_Frg512usA)
            rFile.WriteLine("<p>" + L_Frg512usA.Text + " : " + strTemp + " </p>")

            strTemp = SearchInComboBox(m_iFrg512usB, CB_Frg512usB)
            rFile.WriteLine("<p>" + L_Frg512usB.Text + " : " + strTemp + " </p>")

            strTemp = SearchInComboBox(m_iFrgSPS, CB_FrgSPS)
            rFile.WriteLine("<p>" + L_FrgSPS.Text + " : " + strTemp + " </p>")

            strTemp = SearchInComboBox(m_iFrgInit, CB_FrgInit)
            rFile.WriteLine("<p>" + L_FrgInit.Text + " : " + strTemp + " </p>")

            rFile.WriteLine("<p></p>")
            rFile.WriteLine("</table>")
        Else
            ' The placeholder paragraph replaces the whole table when SindAlleDummies is True.
            rFile.WriteLine("<p>-</p>")
        End If
        ' Always returns True; exceptions thrown by the writer are not caught here and reach the
        ' caller.
        Return True
    End Function

#End Region

End Class
