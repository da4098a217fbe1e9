' Shows and edits the CAN fast-interpolation settings of a device as a parameter page, and writes
' them into an HTML report. ParamActive registers six LOCAL map objects at sub-indices 1 to 6.
' ParamUpdate reads them back into the member fields and drives the controls, and the click and
' key handlers write single values back through Map.setData. The handlers work from the cached
' fields, so each change builds on the values from the last ParamUpdate or FormatHTML. FormatHTML
' reads the same addresses from a memory map instead of Map and reuses the form's captions as
' report labels.
Imports System.IO

Public Class ParamCANBusFeinInterpolator
    Inherits C_ParamPage

    ' in the HTML Table displayed values
    Private m_iFrg512usA As Integer
    Private m_iFrgSollwert As Integer
    Private m_iFrgFILage As Integer
    Private m_iFrgFIUmdr As Integer
    Private m_iTcycle As Integer
    ''' <summary>
    ''' Control byte from sub-index 6. Bit value 1 selects 12 bit over 16 bit resolution, 2 selects
    ''' an absolute input and 4 an absolute output; the handlers change one bit and keep the others
    ''' as last read.
    ''' </summary>
    Private m_iFICSR As Integer



    ''' <summary>
    ''' True while the cycle-time box is being edited, so ParamUpdate leaves its text alone and a
    ''' refresh does not overwrite typed input. Enter and ordinary keys set it; Return, Escape and
    ''' both Leave events clear it.
    ''' </summary>
    Private m_bTbCycleModify As Boolean

    ''' <summary>
    ''' Passes the dictionary and map to the base page before the designer builds the controls that
    ''' every handler below uses.
    ''' </summary>
    Sub New(ByRef d As ND30Cfg.C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        ' This call ist required by the windows Form designer
        InitializeComponent()

    End Sub

    Public Overrides Sub ParamActive()

        ' The LOCAL group is sized to six entries before they are registered. Sub-indices 1 to 6
        ' are the ones every getData and setData call in this class relies on: 5 holds the raw
        ' cycle time and 6 the control byte, registered as a byte rather than a word.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 6)

        ' frg512usA    set condition of CAN Fast interpolation 
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 65224, C_NBMap.E_ObjSize.ND_WORD)
        ' Frg_Sollwert define the CAN input variable for Fast Interpolation
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65214, C_NBMap.E_ObjSize.ND_WORD)
        'Frg_FILage  define Input variable that represents the Position reference signal ( electrical shaft)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 65200, C_NBMap.E_ObjSize.ND_WORD)
        'Frg_FIUmdr  define Input variable that represents the rotation reference signal(electrical shaft)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 65228, C_NBMap.E_ObjSize.ND_WORD)

        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, 65258, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, 65286, C_NBMap.E_ObjSize.ND_BYTE)

        ' The base activation runs only after all six objects are registered. The edit flag is
        ' then reset so that the next update fills the cycle-time box.
        MyBase.ParamActive()

        m_bTbCycleModify = False
    End Sub


    Public Overrides Function ParamUpdate() As Boolean

        ' Nothing is read or shown while the LOCAL group is not valid, but the function still
        ' returns True.
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then


            m_iFrg512usA = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iFrgSollwert = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iFrgFILage = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            m_iFrgFIUmdr = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            m_iTcycle = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)
            m_iFICSR = Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)

            ' Activation is judged from both values together. Both equal to the active pair (488,
            ' 65050) gives Checked and both different gives Unchecked. One of each, for example
            ' 488 with 65120, gives Indeterminate and leaves the groups enabled.
            If m_iFrg512usA = 488 And m_iFrgSollwert = 65050 Then
                CB_Activate.CheckState = CheckState.Checked
                GB_Input.Enabled = True
                GB_Output.Enabled = True
                GB_ReferenceVal.Enabled = True
                GB_Resolution.Enabled = True
                GB_Sync.Enabled = True
            ElseIf m_iFrg512usA <> 488 And m_iFrgSollwert <> 65050 Then
                ' When inactive, all selections and texts are cleared and the rest of the update
                ' is skipped through Leave_Sub, so no reference names, cycle time or control bits
                ' are shown.
                CB_Activate.CheckState = CheckState.Unchecked
                GB_Input.Enabled = False
                GB_Output.Enabled = False
                GB_ReferenceVal.Enabled = False
                GB_Resolution.Enabled = False
                GB_Sync.Enabled = False
                LB_PositionRef.Text = String.Empty
                LB_RotationRef.Text = String.Empty
                TB_CycleTime.Text = String.Empty
                RB_12Bit.Checked = False
                RB_16Bit.Checked = False
                RB_InpAbsolute.Checked = False
                RB_OutAbsolute.Checked = False
                RB_InpRelative.Checked = False
                RB_OutRelative.Checked = False
                GoTo Leave_Sub
            Else
                CB_Activate.CheckState = CheckState.Indeterminate
                GB_Input.Enabled = True
                GB_Output.Enabled = True
                GB_ReferenceVal.Enabled = True
                GB_Resolution.Enabled = True
                GB_Sync.Enabled = True
            End If

            ' Calculation of Position reference signal ( electrical shaft)
            Select Case m_iFrgFILage
                ' Only the four listed sources get a name, and any other value, including 0, shows
                ' "???". The same mapping is repeated for the rotation reference and twice in
                ' FormatHTML, so a new source must be added in all four places.
                Case 65084
                    LB_PositionRef.Text = "CANinput1"
                Case 65086
                    LB_PositionRef.Text = "CANinput2"
                Case 65088
                    LB_PositionRef.Text = "CANinput3"
                Case 65090
                    LB_PositionRef.Text = "CANinput4"
                Case Else
                    LB_PositionRef.Text = "???"
            End Select

            ' Calculation of  rotation reference signal(electrical shaft)
            Select Case m_iFrgFIUmdr
                Case 65084
                    LB_RotationRef.Text = "CANinput1"
                Case 65086
                    LB_RotationRef.Text = "CANinput2"
                Case 65088
                    LB_RotationRef.Text = "CANinput3"
                Case 65090
                    LB_RotationRef.Text = "CANinput4"
                Case Else
                    LB_RotationRef.Text = "???"
            End Select


            ' The raw cycle time is kept in the range 5000 to 32500. An out-of-range value is
            ' written back to the map clamped and then re-read, so the field matches what the map
            ' now holds; for example, 3000 is stored as 5000 and shown as 1.00.
            If m_iTcycle < 5000 Or m_iTcycle > 32500 Then
                If m_iTcycle < 5000 Then
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, 5000)
                Else
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, 32500)
                End If
                m_iTcycle = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)
            End If

            If Not m_bTbCycleModify Then
                ' The display unit is the raw value divided by 5000 with two decimals, so 12500
                ' shows as 2.50. The KeyDown handler applies the inverse scale.
                TB_CycleTime.Text = ((m_iTcycle * 1) / 5000.0).ToString("0.00")
            End If

            ' Each bit picks one of two radio buttons, so after a valid read exactly one button
            ' per group is checked, whereas the inactive path above clears all six.
            If (m_iFICSR And 2) <> 0 Then
                RB_InpAbsolute.Checked = True
            Else
                RB_InpRelative.Checked = True
            End If

            If (m_iFICSR And 4) <> 0 Then
                RB_OutAbsolute.Checked = True
            Else
                RB_OutRelative.Checked = True
            End If

            If (m_iFICSR And 1) <> 0 Then
                RB_12Bit.Checked = True
            Else
                RB_16Bit.Checked = True
            End If

        End If

Leave_Sub:
        ' Returns True on every path, including an invalid map and the inactive case.
        Return True

    End Function

    Private Sub RB_InpRelative_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles RB_InpRelative.Click
        If PageActiveFlag Then
            ' Clears bit value 2 in the cached control byte and writes the whole byte. Like the
            ' handlers below, it writes only while PageActiveFlag is set, and the radio state is
            ' refreshed from the map by the next ParamUpdate.
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, m_iFICSR And (Not 2))
        End If
    End Sub

    Private Sub RB_InpAbsolute_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles RB_InpAbsolute.Click
        If PageActiveFlag Then
            ' Sets bit value 2, keeping bits 1 and 4 as they were last read.
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, m_iFICSR Or 2)
        End If
    End Sub

    Private Sub RB_OutRelative_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles RB_OutRelative.Click
        If PageActiveFlag Then
            ' Clears bit value 4 and keeps the input and resolution bits.
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, m_iFICSR And (Not 4))
        End If
    End Sub

    Private Sub RB_OutAbsolute_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles RB_OutAbsolute.Click
        If PageActiveFlag Then
            ' Sets bit value 4 and keeps the input and resolution bits.
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, m_iFICSR Or 4)
        End If
    End Sub

    Private Sub RB_12Bit_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles RB_12Bit.Click
        If PageActiveFlag Then
            ' Sets bit value 1 for 12-bit resolution.
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, m_iFICSR Or 1)
        End If
    End Sub

    Private Sub RB_16Bit_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles RB_16Bit.Click
        If PageActiveFlag Then
            ' Clears bit value 1 for 16-bit resolution.
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 6, m_iFICSR And (Not 1))
        End If
    End Sub

    Private Sub CB_Activate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Activate.Click
        If PageActiveFlag Then
            ' CheckState here is the state after the click. Checked writes the active pair that
            ' ParamUpdate recognises. Unchecked writes 490 and 65120, both different from that
            ' pair, so the next update shows Unchecked. Indeterminate writes nothing and leaves
            ' both values unchanged.
            Select Case CB_Activate.CheckState
                Case Windows.Forms.CheckState.Checked
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, 488)
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, 65050)
                Case Windows.Forms.CheckState.Indeterminate
                    Exit Sub
                Case Windows.Forms.CheckState.Unchecked
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, 490)
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, 65120)
            End Select
        End If
    End Sub

    Private Sub TB_CycleTime_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_CycleTime.Enter
        If PageActiveFlag Then
            ' wenn dieses Fenster aktiviert wird, dann wird damit geprüft ob es modifiziert wird; bei Leave wird false gesetzt
            m_bTbCycleModify = True
        End If
    End Sub

    Private Sub TB_CycleTime_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_CycleTime.Leave
        If PageActiveFlag Then
            ' wenn dieses Fenster deaktiviert wird, dann wird damit geprüft ob es modifiziert wird; es wird false gesetzt
            m_bTbCycleModify = False
        End If
    End Sub

    Private Sub ParamFeininterpolator_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Leave
        ' dieser Event wird verwendet, falls es in der Textbox TBcycleTest festhängt
        If PageActiveFlag Then
            m_bTbCycleModify = False
        End If
    End Sub

    Private Sub TB_CycleTime_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_CycleTime.KeyDown
        If PageActiveFlag Then
            ' Return commits and Escape abandons. Both end editing, so the next ParamUpdate
            ' rewrites the box from the map, which for Escape restores the stored value. Any other
            ' key marks the box as being edited.
            If (e.KeyCode = Keys.Return Or e.KeyCode = Keys.Escape) Then
                If e.KeyCode = Keys.Return Then
                    Try
                        Dim testValue As Integer
                        ' Converts the shown unit back to the raw value, so 1.5 becomes 7500, and
                        ' CInt rounds halves to even. Input above 6.5 or below 1.0 is clamped to
                        ' 32500 or 5000 before writing. Text that does not convert throws, the map
                        ' stays unchanged, and the flag is still cleared below.
                        testValue = CInt(CDbl(TB_CycleTime.Text) * 5000)
                        If testValue > 32500 Then
                            testValue = 32500
                        End If
                        If testValue < 5000 Then
                            testValue = 5000
                        End If

                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 5, testValue)
                        ' Moving focus away from the box also raises its Leave event.
                        GB_Sync.Focus()
                    Catch ex As System.Exception
                    End Try
                End If
                m_bTbCycleModify = False
            Else
                m_bTbCycleModify = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the six values by absolute address from MemMap, not from Map, and stores them in the
    ''' member fields shared with the page. Until the next ParamUpdate, the click handlers build on
    ''' these values.
    ''' </summary>
    Public Overrides Function FormatHTML(ByRef rFile As StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean
        Dim tFrg512usA As ND30Cfg.C_ND30MemoryMap.T_MemoryMap
        Dim tFrg_Sollwert As ND30Cfg.C_ND30MemoryMap.T_MemoryMap
        Dim tFrg_FILage As ND30Cfg.C_ND30MemoryMap.T_MemoryMap
        Dim tFrg_FIUmdr As ND30Cfg.C_ND30MemoryMap.T_MemoryMap
        Dim Tcycle As ND30Cfg.C_ND30MemoryMap.T_MemoryMap
        Dim tFICSR As ND30Cfg.C_ND30MemoryMap.T_MemoryMap

        tFrg512usA = MemMap.getMapContent(65224, ND30Cfg.C_NBMap.E_ObjSize.ND_WORD)
        tFrg_Sollwert = MemMap.getMapContent(65214, ND30Cfg.C_NBMap.E_ObjSize.ND_WORD)
        tFrg_FILage = MemMap.getMapContent(65200, ND30Cfg.C_NBMap.E_ObjSize.ND_WORD)
        tFrg_FIUmdr = MemMap.getMapContent(65228, ND30Cfg.C_NBMap.E_ObjSize.ND_WORD)
        Tcycle = MemMap.getMapContent(65258, ND30Cfg.C_NBMap.E_ObjSize.ND_WORD)
        tFICSR = MemMap.getMapContent(65286, ND30Cfg.C_NBMap.E_ObjSize.ND_BYTE)

        m_iFrg512usA = tFrg512usA.iContent
        m_iFrgSollwert = tFrg_Sollwert.iContent
        m_iFrgFILage = tFrg_FILage.iContent
        m_iFrgFIUmdr = tFrg_FIUmdr.iContent
        m_iTcycle = Tcycle.iContent
        m_iFICSR = tFICSR.iContent

        rFile.WriteLine("<h3>" & getTitle() & "</h3>")

        ' Uses the same activation test as ParamUpdate: only the fully active pair produces the
        ' table, while the Unchecked and Indeterminate cases each produce a single dash paragraph.
        If m_iFrg512usA = 488 And m_iFrgSollwert = 65050 Then
            rFile.WriteLine("<table border=1 cellpadding=5>")

            ' Header:
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<th>Register<th>Address<th>Value")

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & tFrg512usA.sName)
            rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, tFrg512usA.iAddr))
            ' Addresses and word contents are printed as 16-bit hex, whereas the control byte
            ' below is printed as 8 binary digits.
            rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, tFrg512usA.iContent))

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & tFrg_Sollwert.sName)
            rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, tFrg_Sollwert.iAddr))
            rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, tFrg_Sollwert.iContent))

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & tFrg_FILage.sName)
            rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, tFrg_FILage.iAddr))
            rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, tFrg_FILage.iContent))

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & tFrg_FIUmdr.sName)
            rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, tFrg_FIUmdr.iAddr))
            rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, tFrg_FIUmdr.iContent))

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & Tcycle.sName)
            rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, Tcycle.iAddr))
            rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, Tcycle.iContent))

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & tFICSR.sName)
            rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, tFICSR.iAddr))
            rFile.WriteLine("<td>B'" & C_ParamPage.Dic.Int2Bin(8, tFICSR.iContent))

            ' Body:
            rFile.WriteLine("<tr><td colspan=3>")
            Dim StrTextPosition As String
            Dim StrTextCycleTime As String
            Dim StrTextInput As String
            Dim StrTextOutput As String
            Dim StrTextResolution As String

            ' Uses the same scale as the page, the raw value divided by 5000 with two decimals, so
            ' 10000 prints as 2.00.
            StrTextCycleTime = ((m_iTcycle * 1) / 5000.0).ToString("0.00")

            ' Report labels come from the form's control captions, so changing a caption also
            ' changes the report text.
            rFile.WriteLine("<p>" & GB_Sync.Text & " " & LB_Zyklus.Text & " : " & StrTextCycleTime & " </p>")

            If (m_iFICSR And 2) <> 0 Then
                StrTextInput = RB_InpAbsolute.Text
            Else
                StrTextInput = RB_InpRelative.Text
            End If
            rFile.WriteLine("<p>" & GB_Input.Text & " : " & StrTextInput & "</p>")

            If (m_iFICSR And 4) <> 0 Then
                StrTextOutput = RB_OutAbsolute.Text
            Else
                StrTextOutput = RB_OutRelative.Text
            End If
            rFile.WriteLine("<p>" & GB_Output.Text & " : " & StrTextOutput & "</p>")

            If (m_iFICSR And 1) <> 0 Then
                StrTextResolution = RB_12Bit.Text
            Else
                StrTextResolution = RB_16Bit.Text
            End If
            rFile.WriteLine("<p>" & GB_Resolution.Text & " : " & StrTextResolution & "</p>")

            ' The reference heading carries no value of its own; the two lines after it name the
            ' position and rotation sources with the same mapping as ParamUpdate.
            rFile.WriteLine("<p>" & GB_ReferenceVal.Text & " : </p>")

            ' Calculation of Position reference signal ( electrical shaft)
            Select Case m_iFrgFILage
                Case 65084
                    StrTextPosition = "CANinput1"
                Case 65086
                    StrTextPosition = "CANinput2"
                Case 65088
                    StrTextPosition = "CANinput3"
                Case 65090
                    StrTextPosition = "CANinput4"
                Case Else
                    StrTextPosition = "???"
            End Select

            rFile.WriteLine("<p>" & LB_Ref.Text & " : " & StrTextPosition & " </p>")

            ' Calculation of  rotation reference signal(electrical shaft)
            Select Case m_iFrgFIUmdr
                Case 65084
                    StrTextPosition = "CANinput1"
                Case 65086
                    StrTextPosition = "CANinput2"
                Case 65088
                    StrTextPosition = "CANinput3"
                Case 65090
                    StrTextPosition = "CANinput4"
                Case Else
                    StrTextPosition = "???"
            End Select

            ' StrTextPosition is reused here and now holds the rotation source name.
            rFile.WriteLine("<p>" & LB_Umdr.Text & " : " & StrTextPosition & " </p>")

            rFile.WriteLine("<p></p>")
            rFile.WriteLine("</table>")

        Else
            If m_iFrg512usA <> 488 And m_iFrgSollwert <> 65050 Then
                rFile.WriteLine("<p>-</p>")
            Else
                rFile.WriteLine("<p>-</p>")
            End If

        End If

        ' Returns True on every path, and no exception from the writer is caught here.
        Return True
    End Function


End Class
