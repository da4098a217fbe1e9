' A modal picker that lets the user choose one register from the dictionary passed in, filtered by
' address range and access level. ParamInit reads the last filter choice from the current user's
' registry and checks it against the user level, then ShowList fills the list box from dictionary
' entries. The radio buttons call SetFilter, which changes the address window and access level,
' saves the choice and rebuilds the list. Typing in the text box selects the first matching list
' entry, and the Selection property maps the selected list entry back to a register definition
' through the dictionary.
Imports System.Windows.Forms
Imports Microsoft.Win32

Public Class DialogRegister

    ''' <summary>
    ''' Position in LB_Register, not in the dictionary; -1 means nothing picked since the list was
    ''' last rebuilt.
    ''' </summary>
    Private Selected_Index As Integer
    Private dictionary As C_Dictionary
    ''' <summary>
    ''' Inclusive address window; ShowList only lists registers whose address falls inside it.
    ''' </summary>
    Private LwAddressLimit, HiAddressLimit As Integer
    ''' <summary>
    ''' When True, list entries carry a four-digit hex address prefix, which Selection must strip
    ''' again.
    ''' </summary>
    Private m_bNachAddr As Boolean = False
    Private m_bPswdModify As Boolean = False
    Private m_RB_BeforeProtect As RadioButton
    Private m_MyAccessLevel As C_Dictionary.E_AccessLevel
    ''' <summary>
    ''' Filter code 0 to 4, the same value that is stored in the registry and set by the radio
    ''' buttons.
    ''' </summary>
    Private FilterLevel As Integer

    ''' <summary>
    ''' The dictionary is kept as the single source for both listing and resolving registers.
    ''' </summary>
    Public Sub New(ByRef dic As C_Dictionary)
        ' Dieser Aufruf ist für den Windows Form-Designer erforderlich:
        InitializeComponent()

        dictionary = dic

        ' ParamInit must run first, because ShowList reads the limits and access level it sets.
        ParamInit()
        ShowList()

        ' With these settings, either button closes the modal dialog with OK or Cancel.
        BN_Accept.DialogResult = System.Windows.Forms.DialogResult.OK
        BN_Abort.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    '-------------------------------------------------------------------------
    'Help Functions
    '-------------------------------------------------------------------------
    Private Sub ParamInit()
        Try
            Dim RegKey As RegistryKey
            RegKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg")
            ' A missing value or any registry error falls back to filter 0, the narrowest window.
            FilterLevel = RegKey.GetValue("RegFilter", 0)
            RegKey.Close()
        Catch ex As Exception
            FilterLevel = 0
        End Try

        ' A saved filter of 3 or 4 is dropped back to 0 when the current user level is too low, so
        ' a lower-level login never opens with a higher view.
        If (FilterLevel = 3) And (dictionary.GetCurrentUserLevel() < 1) Then
            FilterLevel = 0
        End If

        If (FilterLevel = 4) And (dictionary.GetCurrentUserLevel() < 2) Then
            FilterLevel = 0
        End If

        Select Case FilterLevel
            Case 0
                LwAddressLimit = 65184
                HiAddressLimit = 65343
                m_MyAccessLevel = C_Dictionary.E_AccessLevel.REG_PUBLIC

            Case 1
                LwAddressLimit = 65024
                HiAddressLimit = 65535
                m_MyAccessLevel = C_Dictionary.E_AccessLevel.REG_PUBLIC

            Case 2
                LwAddressLimit = 0
                HiAddressLimit = 65535
                m_MyAccessLevel = C_Dictionary.E_AccessLevel.REG_PUBLIC

            Case 3
                LwAddressLimit = 0
                HiAddressLimit = 65535
                m_MyAccessLevel = C_Dictionary.E_AccessLevel.REG_PROTECTED

            Case 4
                LwAddressLimit = 0
                HiAddressLimit = 65535
                m_MyAccessLevel = C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS

        End Select

    End Sub

    Private Sub ShowList()
        Dim iCounter, iValue As Integer
        Dim sText, sValue As String

        sValue = String.Empty

        LB_Register.Items.Clear()

        ' Each register is read with the current access level and is added only if its name is not
        ' "---" and its address is inside the window.
        For iCounter = 0 To dictionary.RegisterCount()
            sText = dictionary.RegisterByIndex(iCounter, m_MyAccessLevel).Name
            iValue = dictionary.RegisterByIndex(iCounter, m_MyAccessLevel).Adress

            ' The address is zero-padded to four hex digits, for example 255 becomes "FF" and then
            ' "00FF". The window never goes above 65535, so the prefix "00FF <--> " is always 10
            ' characters long.
            sValue = iValue.ToString("X")
            While sValue.Length < 4
                sValue = "0" + sValue
            End While

            If sText <> "---" And iValue >= LwAddressLimit And iValue <= HiAddressLimit Then

                If m_bNachAddr = False Then
                    LB_Register.Items.Add(sText)
                Else
                    LB_Register.Items.Add(sValue + " <--> " + sText)
                End If

            End If

        Next

        ' Rebuilding the list invalidates the old selection, so the index is reset.
        Selected_Index = -1
        ' Sorting changes list positions, which is why Selection resolves entries by name rather
        ' than by index.
        LB_Register.Sorted = True
        CB_NachAddr.Checked = m_bNachAddr

        ' User level 0 sees neither extra filter, level 1 also sees the protected one, and level 2
        ' sees both.
        Select Case dictionary.GetCurrentUserLevel()
            Case 0
                RB_Protected.Visible = False
                RB_Intern.Visible = False
            Case 1
                RB_Protected.Visible = True
                RB_Intern.Visible = False
            Case 2
                RB_Protected.Visible = True
                RB_Intern.Visible = True
        End Select

        ' The checked button is derived from the limits and access level, so after a refused
        ' SetFilter the button for the unchanged filter is checked again.
        If (LwAddressLimit = 0) And (HiAddressLimit = 65535) Then
            Select Case m_MyAccessLevel
                Case C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS
                    RB_Intern.Checked = True
                Case C_Dictionary.E_AccessLevel.REG_PROTECTED
                    RB_Protected.Checked = True
                Case C_Dictionary.E_AccessLevel.REG_PUBLIC
                    RB_Hardware.Checked = True
            End Select
        ElseIf (LwAddressLimit = 65024) And (HiAddressLimit = 65535) Then
            RB_Variable.Checked = True
        ElseIf (LwAddressLimit = 65184) And (HiAddressLimit = 65343) Then
            RB_Parameter.Checked = True
        End If

    End Sub
    '-------------------------------------------------------------------------

    '-------------------------------------------------------------------------
    'Control Functions
    '-------------------------------------------------------------------------
    Public ReadOnly Property Selection() As C_Dictionary.RegisterDefinition
        Get
        Dim sText As String

        ' With no selection, the register at dictionary index 0 is returned instead.
        If (Selected_Index >= 0) And (Selected_Index < dictionary.RegisterCount()) Then
            If m_bNachAddr = False Then
                sText = LB_Register.Items(Selected_Index).ToString()
            Else
                Dim str1 As String
                str1 = LB_Register.Items(Selected_Index).ToString()
                ' Drops the 10-character "hhhh <--> " prefix so that only the name is looked up.
                sText = str1.Remove(0, 10)
            End If
            Return dictionary.RegisterByName(sText, m_MyAccessLevel)
        Else
            Return dictionary.RegisterByIndex(0, m_MyAccessLevel)
        End If
        End Get
    End Property

    ''' <summary>
    ''' Filter and list are reloaded on every showing so that a changed user level or a changed
    ''' saved filter takes effect. The text is set after the list is built, so its TextChanged
    ''' search runs against the fresh entries.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal s As String) As System.Windows.Forms.DialogResult
        ParamInit()
        ShowList()
        TB_Auswahl.Text = s
        Return MyBase.ShowDialog()
    End Function

    ''' <summary>
    ''' Applies filter code iLevel, saves it on success and redraws the list.
    ''' </summary>
    Private Sub SetFilter(ByVal iLevel As Integer)
        Dim OldFilterLevel As Integer = FilterLevel
        FilterLevel = iLevel

        Select Case FilterLevel
            Case 0
                LwAddressLimit = 65184
                HiAddressLimit = 65343
                m_MyAccessLevel = C_Dictionary.E_AccessLevel.REG_PUBLIC

            Case 1
                LwAddressLimit = 65024
                HiAddressLimit = 65535
                m_MyAccessLevel = C_Dictionary.E_AccessLevel.REG_PUBLIC

            Case 2
                LwAddressLimit = 0
                HiAddressLimit = 65535
                m_MyAccessLevel = C_Dictionary.E_AccessLevel.REG_PUBLIC

            Case 3
                ' When the user level is too low, the old filter is restored and the list is
                ' redrawn to reset the radio buttons. The registry is not written in that case.
                If dictionary.GetCurrentUserLevel() < 1 Then
                    FilterLevel = OldFilterLevel
                    ShowList()
                    Exit Sub
                End If
                LwAddressLimit = 0
                HiAddressLimit = 65535
                m_MyAccessLevel = C_Dictionary.E_AccessLevel.REG_PROTECTED

            Case 4
                If dictionary.GetCurrentUserLevel() < 2 Then
                    FilterLevel = OldFilterLevel
                    ShowList()
                    Exit Sub
                End If
                LwAddressLimit = 0
                HiAddressLimit = 65535
                m_MyAccessLevel = C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS

        End Select
        Try
            Dim RegKey As RegistryKey
            RegKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg")
            ' A failure while saving is ignored, so the filter still applies for this session.
            RegKey.SetValue("RegFilter", FilterLevel)
            RegKey.Close()
        Catch ex As Exception

        End Try

        ShowList()
    End Sub
    '-------------------------------------------------------------------------

    '-------------------------------------------------------------------------
    'Event Functions
    '-------------------------------------------------------------------------
    Private Sub LB_Register_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB_Register.SelectedIndexChanged
        ' Only a real selection updates the index, so clearing the selection leaves the previous
        ' value in place.
        If LB_Register.SelectedItems.Count > 0 Then
            Selected_Index = LB_Register.SelectedIndex
        End If
    End Sub

    Private Sub Suchen(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Auswahl.TextChanged
        Dim index As Integer

        ' FindString matches the start of an entry's text. Selecting the hit raises
        ' SelectedIndexChanged, which stores the index.
        index = LB_Register.FindString(TB_Auswahl.Text)
        If index >= 0 Then
            LB_Register.SetSelected(index, True)
        Else
            LB_Register.ClearSelected()
        End If
    End Sub

    Private Sub Uebernehmen_Listbox(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB_Register.DoubleClick
        If LB_Register.SelectedItem IsNot Nothing Then
            TB_Auswahl.Text = LB_Register.SelectedItem.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Bound to Activated, so it runs each time the form gains focus and not only once.
    ''' </summary>
    Private Sub DialogRegister_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        CenterToScreen()
        TB_Auswahl.Focus()
    End Sub

    Private Sub LB_Register_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LB_Register.KeyDown
        ' Copies the entry under the cursor into the text box, which re-runs the prefix search on
        ' it.
        If (e.KeyCode = Keys.Up) Or (e.KeyCode = Keys.Down) Then
            If LB_Register.SelectedItem IsNot Nothing Then
                TB_Auswahl.Text = LB_Register.SelectedItem.ToString()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Up and Down in the text box step through the list, stopping at both ends. With nothing
    ''' selected, Up does nothing and Down takes the first entry, while an empty list is left
    ''' untouched.
    ''' </summary>
    Private Sub TB_Auswahl_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_Auswahl.KeyDown
        Dim index As Integer

        If (e.KeyCode = Keys.Up) Or (e.KeyCode = Keys.Down) Then
            If e.KeyCode = Keys.Up Then
                index = LB_Register.SelectedIndex
                If index > 0 Then
                    index = index - 1
                End If
                If index >= 0 Then
                    TB_Auswahl.Text = LB_Register.Items(index).ToString()
                    TB_Auswahl.SelectAll()
                End If
            Else
                index = LB_Register.SelectedIndex
                If index < LB_Register.Items.Count - 1 Then
                    index = index + 1
                End If
                If index >= 0 Then
                    TB_Auswahl.Text = LB_Register.Items(index).ToString()
                    TB_Auswahl.SelectAll()
                End If
            End If
        End If
    End Sub

    Private Sub RB_Parameter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Parameter.Click
        ' The radio button is checked explicitly before filtering, but a refused SetFilter puts
        ' the earlier button back.
        RB_Parameter.Checked = True
        SetFilter((0))
    End Sub

    Private Sub RB_Variable_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Variable.Click
        RB_Variable.Checked = True
        SetFilter((1))
    End Sub

    Private Sub RB_Hardware_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Hardware.Click
        RB_Hardware.Checked = True
        SetFilter((2))
    End Sub

    Private Sub RB_Protected_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Protected.Click
        RB_Protected.Checked = True
        SetFilter((3))
    End Sub

    Private Sub RB_Intern_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Intern.Click
        RB_Intern.Checked = True
        SetFilter((4))
    End Sub

    Private Sub CB_NachAddr_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_NachAddr.Click
        ' The display mode changes only the entry text, so the list is rebuilt and any selection
        ' is lost.
        m_bNachAddr = CB_NachAddr.Checked
        ShowList()
    End Sub
    '-------------------------------------------------------------------------

End Class
