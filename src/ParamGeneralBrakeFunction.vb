''' <summary>
''' A settings page for a brake function that binds two byte-sized objects, at addresses 65204 and
''' 65205, to local map slots 1 and 2. It shows them as an enable checkbox and two numeric fields
''' that display the stored value times ten in milliseconds. ParamActive registers the slots,
''' ParamUpdate copies map data into the controls, and the event handlers write edits back divided
''' by ten. FormatHTML reads the same two addresses from a memory map to produce a report section.
''' </summary>
Public Class ParamGeneralBrakeFunction
    Inherits C_ParamPage

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        ' Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

    End Sub

    Public Overrides Sub ParamActive()
        ' Two slots are used, matching the two objects registered next.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 2)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 65204, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65205, C_NBMap.E_ObjSize.ND_BYTE)

        ' Runs only after the local slots are defined.
        MyBase.ParamActive()
    End Sub

    ''' <summary>
    ''' Returns NeedNoReset and then sets it back to True, so a False set by a checkbox click is
    ''' reported on exactly one update.
    ''' </summary>
    Public Overrides Function ParamUpdate() As Boolean
        Dim T1, T2 As Integer

        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            T1 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            T2 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)

            ' A first value of 254 or 255 counts as disabled, and 255 is what an unchecked box
            ' writes. Enabled is cleared before the values are zeroed, so the ValueChanged
            ' handlers skip those programmatic changes.
            Select Case T1
                Case 254, 255
                    CB_Aktivieren.Checked = False
                    NUD_ValueT1.Enabled = False
                    NUD_ValueT2.Enabled = False
                    NUD_ValueT1.Value = 0
                    NUD_ValueT2.Value = 0
                Case Else
                    CB_Aktivieren.Checked = True
                    NUD_ValueT1.Enabled = True
                    NUD_ValueT2.Enabled = True

                    ' Clamps to the control's range before scaling. If Maximum were 1000 and T1
                    ' were 150, then 1500 is greater than 1000, so T1 becomes 100 and 1000 is
                    ' shown.
                    If T1 * 10 > NUD_ValueT1.Maximum Then
                        T1 = CInt(NUD_ValueT1.Maximum) \ 10
                    End If

                    If T2 * 10 > NUD_ValueT2.Maximum Then
                        T2 = CInt(NUD_ValueT2.Maximum) \ 10
                    End If

                    NUD_ValueT1.Value = T1 * 10
                    NUD_ValueT2.Value = T2 * 10
            End Select
        End If

        ParamUpdate = NeedNoReset
        NeedNoReset = True
    End Function

    ''' <summary>
    ''' Ignored while the page is inactive. A click marks that a reset is needed and writes both
    ''' slots together.
    ''' </summary>
    Private Sub CB_Aktivieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Aktivieren.Click
        Dim T1, T2 As Integer

        If PageActiveFlag = True Then
            NeedNoReset = False

            If CB_Aktivieren.Checked = True Then
                ' Decimal division is converted to Integer on assignment, so 125 gives 12.5 and is
                ' stored as 12, because ties round to even.
                T1 = NUD_ValueT1.Value / 10
                T2 = NUD_ValueT2.Value / 10
            Else
                T1 = 255
                T2 = 255
            End If

            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, T1)
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, T2)
        End If
    End Sub

    Private Sub NUD_ValueT1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_ValueT1.ValueChanged
        ' Requires the control to be enabled, so values zeroed while the brake is disabled never
        ' reach the map.
        If PageActiveFlag = True AndAlso (PageActiveFlag And NUD_ValueT1.Enabled) Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, NUD_ValueT1.Value / 10)
        End If
    End Sub

    Private Sub NUD_ValueT2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_ValueT2.ValueChanged
        If PageActiveFlag = True AndAlso (PageActiveFlag And NUD_ValueT2.Enabled) Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, NUD_ValueT2.Value / 10)
        End If
    End Sub


    ''' <summary>
    ''' Writes "-" for 254 or 255. Otherwise it writes a table of name, 16-bit hex address and 8-bit
    ''' hex value, then the millisecond values. It returns True in every case.
    ''' </summary>
    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean
        Dim T1, T2 As C_ND30MemoryMap.T_MemoryMap

        T1 = MemMap.getMapContent(65204, C_NBMap.E_ObjSize.ND_BYTE)
        T2 = MemMap.getMapContent(65205, C_NBMap.E_ObjSize.ND_BYTE)

        rFile.WriteLine("<h3>" & getTitle() & "</h3>")

        Select Case T1.iContent
            Case 254, 255
                rFile.WriteLine("<p>-</p>")
            Case Else
                rFile.WriteLine("<table border=1 cellpadding=5>")

                'Table header
                rFile.WriteLine("<tr>")
                rFile.WriteLine("<th>Register<th>Address<th>Value")

                'Table content
                rFile.WriteLine("<tr>")
                rFile.WriteLine("<td>" & T1.sName)
                rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, T1.iAddr))
                rFile.WriteLine("<td>0x" & Dic.Int2Hex(8, T1.iContent))
                rFile.WriteLine("<tr>")
                rFile.WriteLine("<td>" & T2.sName)
                rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, T2.iAddr))
                rFile.WriteLine("<td>0x" & Dic.Int2Hex(8, T2.iContent))

                rFile.WriteLine("<tr><td colspan=3>")

                ' Uses the same clamping as ParamUpdate, so the report matches what the page would
                ' display.
                If T1.iContent * 10 > NUD_ValueT1.Maximum Then
                    T1.iContent = CInt(NUD_ValueT1.Maximum) \ 10
                End If

                If T2.iContent * 10 > NUD_ValueT2.Maximum Then
                    T2.iContent = CInt(NUD_ValueT2.Maximum) \ 10
                End If

                Dim temp1, temp2 As Integer
                temp1 = T1.iContent * 10
                temp2 = T2.iContent * 10

                rFile.WriteLine("Brake function is active")
                rFile.WriteLine("<p>T1= " & temp1.ToString & " ms</p>")
                rFile.WriteLine("<p>T2= " & temp2.ToString & " ms</p>")
                rFile.WriteLine("<p></p>")

                rFile.WriteLine("</table>")
        End Select

        FormatHTML = True
    End Function
End Class
