' A monitor page with twelve configurable slots, each showing a register name button, its hex
' address, a format tag and a value box. The constructor builds the page title from the designer
' label and a per-page registry label, then ParamInit creates the slot controls and loads slot
' names from the shared ParamMonitor registry key, so every page number reads the same slot names.
' ParamActive resolves each named slot through the dictionary and maps it into the LOCAL index of
' the map. ParamUpdate then formats the mapped data for display, and Enter in a value box writes
' the converted text back through SetSlotValue. The TB_Modify flags stop periodic updates from
' overwriting text the user is typing.
Option Strict On
Option Explicit On
Imports Microsoft.Win32
Public Class ParamMonitor
    Inherits C_ParamPage

#Region "Class vars"
    ''' <summary>
    ''' Page number N, used for the default page label and for the per-page registry subkey that
    ''' holds the label.
    ''' </summary>
    Private MonitorPage As Integer                               ' Current Monitor Page
    ''' <summary>
    ''' Part of the designer page name up to and including its last "/", kept as the title prefix.
    ''' </summary>
    Private LB_BaseName As String                                ' Base: fixed ... variable From ... / 
    ''' <summary>
    ''' The slot arrays are declared with upper bound 12, so they hold indices 0 to 12. Only 1 to 12
    ''' are used, and index 0 stays Nothing. The slot number is also the map sub-index and the
    ''' control Name.
    ''' </summary>
    Private LB_Name(12) As Button
    Private LB_Adresse(12) As Label
    Private LB_Typ(12) As Label
    Private TB_Value(12) As TextBox
    ''' <summary>
    ''' True while the user is typing in a slot's value box. ParamUpdate leaves that box's text
    ''' alone until Enter, Escape, Leave or ParamDeactive clears the flag.
    ''' </summary>
    Private TB_Modify(12) As Boolean
    ''' <summary>
    ''' Register definition for each slot, filled by ParamActive or by the name button. ParamUpdate
    ''' and SetSlotValue read it to choose the access mode and conversion.
    ''' </summary>
    Private Reg(12) As C_Dictionary.RegisterDefinition
#End Region

#Region "Class init"
    ''' <summary>
    ''' Order matters here: InitializeComponent must create LB_PageName before its text is split,
    ''' and the slot controls are added only after that.
    ''' </summary>
    Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap, ByVal N As Integer)
        MyBase.New(d, m)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Init Page var
        MonitorPage = N

        ' Add any initialization after the InitializeComponent() call.
        MonitorPage = N

        Dim sDefault As String
        Dim i As Integer
        Dim Reg As RegistryKey
        Dim sPageName As String

        ' generate BaseName
        LB_BaseName = String.Empty
        sPageName = LB_PageName.Text
        i = sPageName.IndexOf("/")
        ' Each pass moves everything up to the next "/" into the base name. For "A/B/Monitor" with
        ' N = 3, the base becomes "A/B/", the default becomes "Monitor3" and the final title
        ' becomes "A/B/ Monitor3".
        Do Until i = -1
            LB_BaseName = LB_BaseName & sPageName.Substring(0, i + 1)
            sPageName = sPageName.Remove(0, i + 1)
            i = sPageName.IndexOf("/")
        Loop
        sDefault = sPageName.Trim & MonitorPage.ToString("0")

        ' init page name from Registry
        Try
            ' CreateSubKey opens the per-page subkey or creates it. A stored "Label" value
            ' replaces the default, and any failure is logged and falls back to the default.
            Reg = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg\ParamMonitor\" & MonitorPage.ToString("0"))
            sPageName = CStr(Reg.GetValue("Label", sDefault))
            Reg.Close()
        Catch ex As Exception
            Map.logPrintf("ParamMonitor: Unable to open Registrykey! ParamMonitor" & MonitorPage.ToString("0") & " :Label")
            sPageName = sDefault
        End Try
        LB_PageName.Text = LB_BaseName & " " & sPageName.Trim

        ParamInit()

        ImageIndex = 12
        VisibleAbUserLevel = 1
    End Sub

    ''' <summary>
    ''' Creates the four controls of each slot row and restores its register name. The Name of each
    ''' control is set to the slot number so the shared event handlers can recover the slot with
    ''' CInt(Name).
    ''' </summary>
    Private Sub ParamInit()
        Dim i As Integer

        For i = 1 To 12
            ' add Button for Name
            LB_Name(i) = New Button
            With LB_Name(i)
                ' Rows are 30 pixels apart, so slot 1 sits at y = 58 and slot 12 at y = 388. The x
                ' positions line up the name, address, type and value columns.
                .Location = New System.Drawing.Point(2, 28 + (i * 30))
                .Name = i.ToString
                .Size = New System.Drawing.Size(110, 20)
                .TabIndex = i
                ' "..." marks an empty slot. ParamActive and ParamUpdate test for exactly this
                ' text, so a saved name must never equal it.
                .Text = "..."
                .TextAlign = System.Drawing.ContentAlignment.MiddleCenter
                AddHandler LB_Name(i).Click, AddressOf BN_Button_Click
            End With
            Me.Controls.Add(LB_Name(i))

            ' Add Label for the address
            LB_Adresse(i) = New Label
            With LB_Adresse(i)
                .Location = New System.Drawing.Point(118, 28 + (i * 30))
                .Name = i.ToString
                .Size = New System.Drawing.Size(40, 20)
                .TabIndex = i
                .Text = String.Empty
                .TextAlign = System.Drawing.ContentAlignment.MiddleRight
            End With
            Me.Controls.Add(LB_Adresse(i))

            ' Add Label for das Format
            LB_Typ(i) = New Label
            With LB_Typ(i)
                .Location = New System.Drawing.Point(162, 28 + (i * 30))
                .Name = i.ToString
                .Size = New System.Drawing.Size(30, 20)
                .TabIndex = i
                .Text = String.Empty
                .TextAlign = System.Drawing.ContentAlignment.MiddleRight
            End With
            Me.Controls.Add(LB_Typ(i))

            ' Add TextBox for the Value
            TB_Value(i) = New TextBox
            With TB_Value(i)
                .Location = New System.Drawing.Point(200, 28 + (i * 30))
                .Name = i.ToString
                .TabIndex = i
                .Size = New System.Drawing.Size(120, 20)
                .Text = ""
                .TextAlign = System.Windows.Forms.HorizontalAlignment.Right
            End With
            AddHandler TB_Value(i).KeyDown, AddressOf TB_Value_KeyDown
            Me.Controls.Add(TB_Value(i))
            TB_Modify(i) = False

            'init LB_Name from Registry
            Dim sDefault As String
            Dim Reg As RegistryKey
            Try
                Reg = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg\ParamMonitor")
                ' Slot names are stored under a value named by the slot number, with "..." when
                ' absent. If the key cannot be opened, the failure is only logged and the button
                ' keeps "...".
                sDefault = Reg.GetValue(i.ToString, "...").ToString
                LB_Name(i).Text = sDefault
                Reg.Close()
            Catch ex As Exception
                Map.logPrintf("ParamMonitor: Unable to open Registrykey! ParamMonitor" & i.ToString)
            End Try
        Next

    End Sub
#End Region

#Region "Activate & Deactivate "
    Public Overrides Sub ParamActive()
        ' Limits the LOCAL map to 12 entries and rebuilds the map entry of every named slot from
        ' the dictionary, so entries follow the current register definitions each time the page
        ' becomes active.
        Dim i As Integer

        ' set Max Index
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 12)

        ' build map for all slots
        For i = 1 To 12
            ' check if slot index is used
            If LB_Name(i).Text <> "..." Then
                ' read new informations actually    
                Reg(i) = Dic.RegisterByName(LB_Name(i).Text, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS)
                ' set values for hymne
                LB_Name(i).Text = Reg(i).Name
                ' The name is rewritten from the dictionary result, and the address is shown as
                ' 16-bit hex.
                LB_Adresse(i).Text = Dic.Int2Hex(16, Reg(i).Adress)
                ' Only the listed access types change Enabled. Any other value leaves the box as
                ' it was.
                Select Case Reg(i).Access
                    Case C_Dictionary.E_AccessType.READ_ONLY
                        TB_Value(i).Enabled = False
                    Case C_Dictionary.E_AccessType.READ_WRITE, C_Dictionary.E_AccessType.WRITE_ONLY
                        TB_Value(i).Enabled = True
                End Select
                ' SIGNED32 and any unlisted type fall into the empty Case Else, so the tag keeps
                ' its previous text, which is empty on first use.
                Select Case Reg(i).Type
                    Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.BIT16
                        LB_Typ(i).Text = "bin"
                    Case C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.SIGNED16, _
                            C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.UNSIGNED16
                        LB_Typ(i).Text = "dez"
                    Case C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.HEX16, C_Dictionary.E_DataType.HEX32
                        LB_Typ(i).Text = "hex"
                    Case C_Dictionary.E_DataType.DEGREE8, C_Dictionary.E_DataType.DEGREE12, C_Dictionary.E_DataType.DEGREE16
                        LB_Typ(i).Text = " °"
                    Case Else

                End Select
                ' Size follows the bit width: 8-bit types map to a byte, 12- and 16-bit types to a
                ' word, and 32-bit types to a long. DEGREE12 therefore occupies a word.
                Dim ObjSize As C_NBMap.E_ObjSize
                Select Case Reg(i).Type
                    Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.SIGNED8, _
                            C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.DEGREE8
                        ObjSize = C_NBMap.E_ObjSize.ND_BYTE
                    Case C_Dictionary.E_DataType.BIT16, C_Dictionary.E_DataType.HEX16, C_Dictionary.E_DataType.SIGNED16, _
                            C_Dictionary.E_DataType.UNSIGNED16, C_Dictionary.E_DataType.DEGREE12, C_Dictionary.E_DataType.DEGREE16
                        ObjSize = C_NBMap.E_ObjSize.ND_WORD
                    Case C_Dictionary.E_DataType.HEX32, C_Dictionary.E_DataType.SIGNED32
                        ObjSize = C_NBMap.E_ObjSize.ND_LONG
                End Select
                ' set new map
                Map.setObj(C_NBMap.E_MainIndex.LOCAL, i, Reg(i).Adress, ObjSize)

            End If
        Next

        ' The base class is called only after all slot entries are in the map.
        MyBase.ParamActive()      ' call base class 
    End Sub

    ''' <summary>
    ''' Clears every edit flag so that the next activation shows live values instead of stale typed
    ''' text.
    ''' </summary>
    Public Overrides Sub ParamDeactive()
        Dim i As Integer
        For i = 1 To 12
            TB_Modify(i) = False
        Next
        MyBase.ParamDeactive()
    End Sub
#End Region

#Region "Update Param"
    ''' <summary>
    ''' Refreshes all slots from the map and returns the NeedNoReset flag. When the map is not
    ''' valid, the boxes show "--" instead of data.
    ''' </summary>
    Public Overrides Function ParamUpdate() As Boolean
        Dim i As Integer

        ' check Object for value changes
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) = True Then

            ' update complete page
            For i = 1 To 12

                ' An empty slot is disabled and blanked on every update, whatever it showed
                ' before.
                If LB_Name(i).Text = "..." Then
                    TB_Value(i).Enabled = False
                    TB_Value(i).Text = String.Empty
                Else
                    ' ReadOnly is set on every update in addition to the Enabled state set in
                    ' ParamActive and on a button click.
                    If Reg(i).Access = C_Dictionary.E_AccessType.READ_ONLY Then
                        TB_Value(i).ReadOnly = True
                    Else
                        TB_Value(i).ReadOnly = False
                    End If

                    ' check Access 
                    Dim ValueTemp As String
                    ' Write-only registers display "-". TB_Value_KeyDown skips a box holding "-",
                    ' so pressing Enter there does not write it back.
                    If Reg(i).Access = C_Dictionary.E_AccessType.WRITE_ONLY Then
                        ValueTemp = "-"
                    Else
                        ' Read value from Slots
                        Dim SlotValue As Integer = Map.getData(C_NBMap.E_MainIndex.LOCAL, i)

                        ' Transform Value
                        Select Case Reg(i).Type
                            ' The type picks the converter and its bit width. For example, HEX16
                            ' formats the slot data as 16-bit hex and BIT8 as an 8-digit binary
                            ' string.
                            Case C_Dictionary.E_DataType.HEX8
                                ValueTemp = Dic.Int2Hex(8, SlotValue)
                            Case C_Dictionary.E_DataType.HEX16
                                ValueTemp = Dic.Int2Hex(16, SlotValue)
                            Case C_Dictionary.E_DataType.HEX32
                                ValueTemp = Dic.Int2Hex(32, SlotValue)
                            Case C_Dictionary.E_DataType.BIT8
                                ValueTemp = Dic.Int2Bin(8, SlotValue)
                            Case C_Dictionary.E_DataType.BIT16
                                ValueTemp = Dic.Int2Bin(16, SlotValue)
                            Case C_Dictionary.E_DataType.DEGREE8
                                ValueTemp = Dic.Int2Degree(8, SlotValue)
                            Case C_Dictionary.E_DataType.DEGREE12
                                ValueTemp = Dic.Int2Degree(12, SlotValue)
                            Case C_Dictionary.E_DataType.DEGREE16
                                ValueTemp = Dic.Int2Degree(16, SlotValue)
                            Case C_Dictionary.E_DataType.SIGNED8
                                ValueTemp = Dic.Unsign2Sign(8, SlotValue).ToString
                            Case C_Dictionary.E_DataType.SIGNED16
                                ValueTemp = Dic.Unsign2Sign(16, SlotValue).ToString
                            ' These types are shown as the raw integer from the map without any
                            ' conversion.
                            Case C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.UNSIGNED16, C_Dictionary.E_DataType.SIGNED32
                                ValueTemp = SlotValue.ToString
                            Case Else
                                ValueTemp = ""
                        End Select
                    End If
                    ' A box the user is editing keeps its typed text, and the fetched value is
                    ' discarded for this cycle.
                    If TB_Modify(i) = False Then
                        ' set new Value
                        TB_Value(i).Text = ValueTemp
                    End If
                End If
            Next
        Else
            ' disable map, deactivate and clear fields
            For i = 1 To 12
                ' Boxes being edited keep their text here as well, and all others show "--" while
                ' the map is invalid.
                If TB_Modify(i) = False Then
                    TB_Value(i).Text = "--"
                End If
            Next
        End If


        ' return value
        Dim ReturnValue As Boolean
        ' Returns the flag as it stood and then sets it back to True, so a False value is reported
        ' to exactly one update call.
        ReturnValue = NeedNoReset
        NeedNoReset = True
        Return ReturnValue
    End Function
#End Region

#Region "User input validation "
    ''' <summary>
    ''' The button Name holds the slot number. The dialog opens preselected with the current name,
    ''' and only OK changes the slot.
    ''' </summary>
    Private Sub BN_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' test if page active
        If PageActiveFlag = False Then Exit Sub

        Dim Order As Integer
        Dim ObjSize As C_NBMap.E_ObjSize

        ' get source ID
        Order = CInt(CType(sender, Button).Name)

        ' call Registerselector
        Dim ReturnValue As DialogResult
        ReturnValue = Dic.DiaReg.ShowDialog(LB_Name(Order).Text)
        If ReturnValue = DialogResult.OK Then
            Reg(Order) = Dic.DiaReg.Selection
            Dim RegKey As RegistryKey
            LB_Name(Order).Text = Reg(Order).Name
            ' save new name
            Try
                RegKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg\ParamMonitor")
                ' The name is saved under the slot number in the shared key, where ParamInit reads
                ' it when the page is next created.
                RegKey.SetValue(Order.ToString, LB_Name(Order).Text)
                RegKey.Close()
            Catch ex As Exception
                Map.logPrintf("ParamMonitor: Unable to save Registrykey! ParamMonitor" & Order.ToString)
            End Try
            ' This repeats the display and size logic of ParamActive for the chosen slot. Changes
            ' to the type tables must be made in both places.
            LB_Adresse(Order).Text = Dic.Int2Hex(16, Reg(Order).Adress)
            Select Case Reg(Order).Access
                Case C_Dictionary.E_AccessType.READ_ONLY
                    TB_Value(Order).Enabled = False
                Case C_Dictionary.E_AccessType.READ_WRITE, C_Dictionary.E_AccessType.WRITE_ONLY
                    TB_Value(Order).Enabled = True
            End Select
            Select Case Reg(Order).Type
                Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.BIT16
                    LB_Typ(Order).Text = "bin"
                Case C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.SIGNED16, _
                        C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.UNSIGNED16
                    LB_Typ(Order).Text = "dez"
                Case C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.HEX16, C_Dictionary.E_DataType.HEX32
                    LB_Typ(Order).Text = "hex"
                Case C_Dictionary.E_DataType.DEGREE8, C_Dictionary.E_DataType.DEGREE12, C_Dictionary.E_DataType.DEGREE16
                    LB_Typ(Order).Text = " °"
                Case Else
            End Select
            ' send new size and index to map
            Select Case Reg(Order).Type
                Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.SIGNED8, _
                        C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.DEGREE8
                    ObjSize = C_NBMap.E_ObjSize.ND_BYTE
                Case C_Dictionary.E_DataType.BIT16, C_Dictionary.E_DataType.HEX16, C_Dictionary.E_DataType.SIGNED16, _
                        C_Dictionary.E_DataType.UNSIGNED16, C_Dictionary.E_DataType.DEGREE12, C_Dictionary.E_DataType.DEGREE16
                    ObjSize = C_NBMap.E_ObjSize.ND_WORD
                Case C_Dictionary.E_DataType.HEX32, C_Dictionary.E_DataType.SIGNED32
                    ObjSize = C_NBMap.E_ObjSize.ND_LONG
            End Select
            ' The slot is remapped at once, so the next ParamUpdate already reads the new register
            ' without reactivating the page.
            Map.setObj(C_NBMap.E_MainIndex.LOCAL, Order, Reg(Order).Adress, ObjSize)
        End If
    End Sub

    ''' <summary>
    ''' Enter commits the text, Escape abandons it, and any other key marks the box as being edited.
    ''' </summary>
    Private Sub TB_Value_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' check if page is active
        If PageActiveFlag = False Then Exit Sub

        Dim Order As Integer
        Order = CInt(CType(sender, TextBox).Name)
        ' KeyData includes modifier keys, so Shift+Enter or Ctrl+Escape count as ordinary keys
        ' that mark the box modified.
        If e.KeyData = Keys.Enter Or e.KeyData = Keys.Escape Then
            ' verify value
            If (TB_Value(Order).Text <> String.Empty) And (TB_Value(Order).Text <> "-") And e.KeyData = Keys.Enter Then
                SetSlotValue(Order, TB_Value(Order).Text)
            End If
            ' Moves focus backward in tab order, starting from the slot's address label, so the
            ' edited box loses focus.
            Me.SelectNextControl(LB_Adresse(Order), False, False, False, False)
            ' Clearing the flag lets the next ParamUpdate overwrite the box with the map value,
            ' which also reverts text dropped with Escape.
            TB_Modify(Order) = False
        Else
            ' mark field as modified with user input
            TB_Modify(Order) = True
        End If
    End Sub

    ''' <summary>
    ''' Leaving the page drops every pending edit so that live values return on the next update.
    ''' </summary>
    Private Sub ParamMonitor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        Dim i As Integer

        ' test if page active
        If PageActiveFlag = False Then Exit Sub

        For i = 1 To 12
            TB_Modify(i) = False
        Next
    End Sub

    ''' <summary>
    ''' Converts the text with the inverse of the ParamUpdate formatting for the slot's type and
    ''' writes the result to LOCAL slot i. If a conversion throws, for example CInt on non-numeric
    ''' text, the exception is caught and nothing is written.
    ''' </summary>
    Private Sub SetSlotValue(ByVal i As Integer, ByVal sValue As String)
        Dim Value As Integer

        Try
            Select Case Reg(i).Type
                Case C_Dictionary.E_DataType.HEX8
                    Value = Dic.Hex2Int(8, sValue, 2)
                Case C_Dictionary.E_DataType.HEX16
                    Value = Dic.Hex2Int(16, sValue, 2)
                Case C_Dictionary.E_DataType.HEX32
                    Value = Dic.Hex2Int(32, sValue, 2)
                Case C_Dictionary.E_DataType.BIT8
                    Value = Dic.Bin2Int(8, sValue)
                Case C_Dictionary.E_DataType.BIT16
                    Value = Dic.Bin2Int(16, sValue)
                Case C_Dictionary.E_DataType.DEGREE8
                    Value = Dic.Degree2Int(8, sValue)
                Case C_Dictionary.E_DataType.DEGREE12
                    Value = Dic.Degree2Int(12, sValue)
                Case C_Dictionary.E_DataType.DEGREE16
                    Value = Dic.Degree2Int(16, sValue)
                Case C_Dictionary.E_DataType.SIGNED8
                    ' Signed input is parsed with CInt and then passed to Sign2Unsign with the
                    ' register's bit width before it is stored.
                    Value = Dic.Sign2Unsign(8, CInt(sValue))
                Case C_Dictionary.E_DataType.SIGNED16
                    Value = Dic.Sign2Unsign(16, CInt(sValue))
                Case C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.UNSIGNED16, C_Dictionary.E_DataType.SIGNED32
                    Value = CInt(sValue)
                Case Else
            End Select
            ' send data
            Map.setData(C_NBMap.E_MainIndex.LOCAL, i, Value)
        Catch ex As Exception
        End Try

    End Sub
#End Region

End Class
