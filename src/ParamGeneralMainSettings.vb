''' <summary>
''' Settings page that mirrors four byte objects of the LOCAL map into three check boxes, two radio
''' buttons and a baud combo box, and writes user edits back as bit changes. ParamActive registers
''' the objects in slots 1 to 4. ParamUpdate reads them, caches the values in fields and refreshes
''' the controls. The click handlers change bits of those cached values and store them with setData.
''' Each handler clears NeedNoReset, which ParamUpdate returns and then sets back to True.
''' FormatHTML renders the same registers from a separate memory map into an HTML table.
''' </summary>
Public Class ParamGeneralMainSettings
    Inherits C_ParamPage


    ''' <summary>
    ''' Cached copies of slots 2, 1 and 3 as last read by ParamUpdate. The handlers build their
    ''' written values from these, so a handler that fires before any refresh starts from 0.
    ''' </summary>
    Private Feedback As Integer
    Private Freigabe0 As Integer
    Private NBInit As Integer
    ''' <summary>
    ''' Combo index that matches bit 0 of NBInit at the last refresh. The baud handler compares
    ''' against it, so picking the current rate again writes nothing.
    ''' </summary>
    Private BaudSelected As Integer = 0
    ''' <summary>
    ''' Slot 4 value. Only ParamUpdate refreshes it, and both radio handlers test it.
    ''' </summary>
    Private m_iResolvKomp As Integer

    ''' <summary>
    ''' The dictionary and map are handed to the base before the designer controls are built.
    ''' </summary>
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        InitializeComponent()
    End Sub

    Public Overrides Sub ParamActive()
        ' Fixes the LOCAL layout at four byte objects. The slot numbers 1 to 4 set here are the
        ' ones every getData and setData call on this page uses.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 4)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFF3C, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFF05, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HFF04, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &HFF02, C_NBMap.E_ObjSize.ND_BYTE)
        MyBase.ParamActive()
    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        Dim iData As Integer
        Dim bNRFlag As Boolean

        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) = True Then

            ' *** FREIGABE ***
            Freigabe0 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            ' Bits 0, 1 and 2 each drive one check box. The other bits stay in Freigabe0, and the
            ' handlers never touch them.
            If ((Freigabe0 And 1) <> 0) Then CB_NBControl.Checked = True Else CB_NBControl.Checked = False
            If ((Freigabe0 And 2) <> 0) Then CB_CANControl.Checked = True Else CB_CANControl.Checked = False
            If ((Freigabe0 And 4) <> 0) Then CB_SPSControl.Checked = True Else CB_SPSControl.Checked = False

            m_iResolvKomp = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)

            ' *** Drehzahl ***
            Feedback = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            ' OR with &H7F leaves only bit 7 as a variable, so a byte gives either &H7F or &HFF.
            ' For example, &H85 Or &H7F = &HFF selects RB_18000, and &H05 gives &H7F.
            Select Case Feedback Or &H7F
                Case &H7F
                    RB_6000.Checked = True
                    ' If slot 4 lies outside 7..17, it is forced to 12. For example, 20 gives
                    ' |20-12| = 8 > 5, so 12 is written. The &HFF branch does the same around 40,
                    ' for the range 35..45.
                    If (Math.Abs(m_iResolvKomp - 12) > 5) Then
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, 18 - 6)
                    End If
                Case &HFF
                    RB_18000.Checked = True
                    If (Math.Abs(m_iResolvKomp - 40) > 5) Then
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, 18 - 6 + 28)
                    End If
            End Select

            ' The combo box is skipped while its list is open, so a refresh does not overwrite a
            ' choice the user is still making.
            If (CB_Baudrate.DroppedDown = False) Then
                ' *** Baudrate ***
                NBInit = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
                ' Only bit 0 of slot 3 selects the rate, so the result is always 0 or 1, and both
                ' are valid combo indexes.
                Select Case (NBInit And &H1)
                    Case 0
                        BaudSelected = 0
                    Case 1
                        BaudSelected = 1
                End Select
                CB_Baudrate.SelectedIndex = BaudSelected
            End If

        End If

        ' Once bit &H40 of GLOBAL slot 2 is set, the baud warning is hidden. This check runs even
        ' when the LOCAL map is not valid.
        If (Map.getData(C_NBMap.E_MainIndex.GLOBAL, 2) And &H40) > 0 Then
            LChgBaudWarnung.Hide()
        End If

        ' Returns False exactly once after any handler cleared the flag, then rearms it.
        bNRFlag = NeedNoReset
        NeedNoReset = True
        Return bNRFlag
    End Function

    Private Sub RB_6000_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_6000.Click
        If PageActiveFlag = False Then Exit Sub
        NeedNoReset = False
        ' Clears bit 7 and keeps the other bits. Feedback itself is not updated, so the base value
        ' is the one from the last ParamUpdate.
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, Feedback And &H7F)
        ' Uses the same ±5 window as ParamUpdate, against the cached slot 4 value.
        If (Math.Abs(m_iResolvKomp - 12) > 5) Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, 12)
        End If
        NeedNoReset = False
    End Sub

    Private Sub RB_18000_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_18000.Click
        If PageActiveFlag = False Then Exit Sub
        NeedNoReset = False
        ' Sets bit 7 and keeps the other bits of the cached value.
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, Feedback Or &H80)
        If (Math.Abs(m_iResolvKomp - 40) > 5) Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, 40)
        End If
        NeedNoReset = False
    End Sub


    Private Sub CB_NBControl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_NBControl.Click
        If PageActiveFlag = False Then Exit Sub
        NeedNoReset = False
        If CB_NBControl.Checked = True Then
            Freigabe0 = Freigabe0 Or &H1
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, Freigabe0)
        Else
            ' Besides clearing bit 0, the &HFE mask also drops any bits above bit 7. The masks
            ' &HFD and &HFB below do the same for bits 1 and 2.
            Freigabe0 = Freigabe0 And &HFE
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, Freigabe0)
        End If
    End Sub

    Private Sub CB_CANControl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_CANControl.Click
        If PageActiveFlag = False Then Exit Sub
        NeedNoReset = False
        If CB_CANControl.Checked = True Then
            Freigabe0 = Freigabe0 Or &H2
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, Freigabe0)
        Else
            Freigabe0 = Freigabe0 And &HFD
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, Freigabe0)
        End If
    End Sub

    Private Sub CB_SPSControl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_SPSControl.Click
        If PageActiveFlag = False Then Exit Sub
        NeedNoReset = False
        If CB_SPSControl.Checked = True Then
            Freigabe0 = Freigabe0 Or &H4
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, Freigabe0)
        Else
            Freigabe0 = Freigabe0 And &HFB
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, Freigabe0)
        End If
    End Sub

    Private Sub CB_Baudrate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Baudrate.SelectionChangeCommitted
        If PageActiveFlag = False Then Exit Sub
        ' Only a real change of index sets the bit, shows the warning and marks the page as
        ' needing a reset.
        If (BaudSelected <> CB_Baudrate.SelectedIndex) Then
            NeedNoReset = False
            LChgBaudWarnung.Show()
            Select Case CB_Baudrate.SelectedIndex
                Case 0
                    ' Clears or sets bit 0 and keeps the other bits of the cached NBInit.
                    NBInit = NBInit And &HFE
                Case 1
                    NBInit = NBInit Or &H1
            End Select
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, NBInit)
        End If
    End Sub

    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As ND30Cfg.C_ND30MemoryMap) As Boolean
        Dim iBaudSelected As Integer
        Dim iFeedback As Integer
        Dim iNBInit As Integer
        Dim iFreigabe As Integer

        ' Values come from MemMap rather than the live Map. Slot 4 is not listed.
        Dim typFreigabe As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(&HFF3C, C_NBMap.E_ObjSize.ND_BYTE)
        Dim typFeedback As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(&HFF05, C_NBMap.E_ObjSize.ND_BYTE)
        Dim typNBInit As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(&HFF04, C_NBMap.E_ObjSize.ND_BYTE)

        rFile.WriteLine("<h3>" & getTitle() & "</h3>")
        rFile.WriteLine("<table border=1 cellpadding=5>")
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<th>Register<th>Address<th>Value")
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & typFreigabe.sName)
        rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(16, typFreigabe.iAddr))
        rFile.WriteLine("<td>" & "B'" & C_ParamPage.Dic.Int2Bin(8, typFreigabe.iContent))
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & typFeedback.sName)
        rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(16, typFeedback.iAddr))
        rFile.WriteLine("<td>" & "B'" & C_ParamPage.Dic.Int2Bin(8, typFeedback.iContent))
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & typNBInit.sName)
        rFile.WriteLine("<td>" & "0x" & C_ParamPage.Dic.Int2Hex(16, typNBInit.iAddr))
        rFile.WriteLine("<td>" & "B'" & C_ParamPage.Dic.Int2Bin(8, typNBInit.iContent))


        ' *** Drehzahl ***
        rFile.WriteLine("<tr><td colspan=3>")
        ' This works on local copies, so the fields the click handlers build on keep the values
        ' last read in ParamUpdate.
        iFeedback = typFeedback.iContent
        ' Same bit 7 test as in ParamUpdate, for example &H80 gives &HFF, which prints the
        ' RB_18000 text.
        Select Case iFeedback Or &H7F
            Case &H7F
                rFile.WriteLine("<p>" & Me.GB_Drehzahl.Text & ":" & Me.RB_6000.Text & "</p>")
            Case &HFF
                rFile.WriteLine("<p>" & Me.GB_Drehzahl.Text & ":" & Me.RB_18000.Text & "</p>")
        End Select

        ' *** Baudrate ***
        iNBInit = typNBInit.iContent
        ' The text is taken from the combo item at the same index that ParamUpdate would select.
        iBaudSelected = (iNBInit And &H1)


        Select Case iBaudSelected
            Case 0
                rFile.WriteLine("<p>" & Me.GB_Novobus.Text & ":" & Me.CB_Baudrate.Items(0).ToString & "</p>")
            Case 1
                rFile.WriteLine("<p>" & Me.GB_Novobus.Text & ":" & Me.CB_Baudrate.Items(1).ToString & "</p>")
            Case Else
                rFile.WriteLine("<p>" & Me.GB_Novobus.Text & ":" & "???" & "</p>")
        End Select

        ' *** FREIGABE ***
        iFreigabe = typFreigabe.iContent
        ' Prints one line for each set bit, so a value with none of bits 0 to 2 set adds no
        ' start-state line.
        If ((iFreigabe And 1) <> 0) Then
            rFile.WriteLine("<p>" & Me.GB_Startzustand.Text & ":" & Me.CB_NBControl.Text & "</p>")
        End If
        If ((iFreigabe And 2) <> 0) Then
            rFile.WriteLine("<p>" & Me.GB_Startzustand.Text & ":" & Me.CB_CANControl.Text & "</p>")
        End If
        If ((iFreigabe And 4) <> 0) Then
            rFile.WriteLine("<p>" & Me.GB_Startzustand.Text & ":" & Me.CB_SPSControl.Text & "</p>")
        End If
        rFile.WriteLine("<p></p>")

        rFile.WriteLine("</table>")

        ' Returns True on every path; write errors from the stream are not caught here.
        Return True
    End Function

End Class
