' Edits sixteen word-sized objects, each shown as two byte rows in the LV_GPIN list view, with the
' block of objects chosen by the group number in NUD_Group. ParamActive and any later group change
' bind LOCAL slots 1 to 16 to object indices derived from the group. ParamUpdate copies the mapped
' data into the rows, while label edits and the clear button write back through Map. The group
' number is kept in the current user's registry: ParamInit reads it at construction and the
' value-changed handler stores it. Row 2(i-1) holds the high byte of slot i and row 2(i-1)+1 its
' low byte.
Imports Microsoft.Win32
Imports System.Windows.Forms

Public Class ParamSoftwareFlowControlGPIN
    Inherits C_ParamPage

#Region " Windows Form-Designer generierter Code "

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        InitializeComponent()
        ParamInit()
    End Sub

#End Region

    Public Overrides Sub ParamActive()
        Dim GruppeNr As Integer

        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 16)
        ' Slot i maps to index 8248 + (i-1) + 16*group, so each group covers sixteen consecutive
        ' indices; for example group 2, slot 3 gives 8248+2+32 = 8282.
        For i As Integer = 1 To 16
            GruppeNr = CInt(NUD_Group.Value)
            Map.setObj(C_NBMap.E_MainIndex.LOCAL, i, 8248 + (i - 1) + (GruppeNr * 16), C_NBMap.E_ObjSize.ND_XWORD)
        Next

        MyBase.ParamActive()
    End Sub

    Public Overloads Overrides Function ParamUpdate() As Boolean
        Dim wert, data As Integer
        Dim erg As Boolean

        ' Rows stay as they are while the LOCAL map is not valid, and a row's text is rewritten
        ' only when it differs from the mapped byte.
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            For i As Integer = 1 To 16
                data = Map.getData(C_NBMap.E_MainIndex.LOCAL, i)
                wert = 2 * (i - 1)
                If (LV_GPIN.Items(wert).SubItems(0).Text <> Dic.ByteNofInteger(data, 1).ToString("0")) Then
                    LV_GPIN.Items(wert).SubItems(0).Text = Dic.ByteNofInteger(data, 1).ToString("0")
                End If

                wert += 1
                If (LV_GPIN.Items(wert).SubItems(0).Text <> Dic.ByteNofInteger(data, 0).ToString("0")) Then
                    LV_GPIN.Items(wert).SubItems(0).Text = Dic.ByteNofInteger(data, 0).ToString("0")
                End If
            Next
        End If
        ' The current flag is returned and then set to True, so later calls return True unless
        ' other code clears it again.
        erg = NeedNoReset
        NeedNoReset = True
        Return erg
    End Function

    Private Sub ParamInit()
        Dim subitems(5) As String
        Dim NewItem, NewItem1 As ListViewItem
        Dim boolArr As String

        Me.LV_GPIN.Items.Clear()
        ' Each pass adds a plain row and a shaded row, 32 in all. Columns 1 to 5 take the
        ' characters at positions 3 to 7 of the string Dic.Int2Bin gives for the row index, and
        ' column 0 is later filled by ParamUpdate.
        For x As Integer = 1 To 16
            '------1ter Wert aufbereiten-------------------------------------
            boolArr = Dic.Int2Bin(8, (2 * (x - 1)))

            subitems(0) = String.Empty
            subitems(1) = boolArr.Substring(3, 1)
            subitems(2) = boolArr.Substring(4, 1)
            subitems(3) = boolArr.Substring(5, 1)
            subitems(4) = boolArr.Substring(6, 1)
            subitems(5) = boolArr.Substring(7, 1)

            NewItem = New ListViewItem(subitems)

            '------2ter Wert aufbereiten-------------------------------------
            boolArr = Dic.Int2Bin(8, (2 * (x - 1)) + 1)

            subitems(0) = String.Empty
            subitems(1) = boolArr.Substring(3, 1)
            subitems(2) = boolArr.Substring(4, 1)
            subitems(3) = boolArr.Substring(5, 1)
            subitems(4) = boolArr.Substring(6, 1)
            subitems(5) = boolArr.Substring(7, 1)

            NewItem1 = New ListViewItem(subitems)
            NewItem1.BackColor = SystemColors.ControlLight

            Me.LV_GPIN.Items.Add(NewItem)
            Me.LV_GPIN.Items.Add(NewItem1)

            '---------------------------------------------------------------------------------------------
        Next

        'Registery oeffnen
        Try
            Dim key As RegistryKey
            ' CreateSubKey opens the key or creates it. A missing value falls back to 0, and any
            ' exception also sets the group to 0 and writes a log line.
            key = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg\Ablaufsteuerung")

            'Wert aus Registry laden
            Me.NUD_Group.Value = CType(key.GetValue("GPinGroup", 0), Integer)
            key.Close()

        Catch ex As Exception
            Me.NUD_Group.Value = 0
            Map.logPrintf("ParamAblaufSteuerungGPIN: Fail to read Registry!")
        End Try

    End Sub

    ''' <summary>
    ''' Returns False after logging if opening the key or storing the value throws, and True
    ''' otherwise.
    ''' </summary>
    Private Function WriteToRegistry() As Boolean

        Try
            Dim key As RegistryKey
            key = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg\Ablaufsteuerung")

            'Wert in Registry speichern
            key.SetValue("GPinGroup", Me.NUD_Group.Value)
            key.Close()

        Catch ex As Exception
            Map.logPrintf("ParamAblaufSteuerungGPIN: Fail to write Registry!")
            Return False
        End Try

        Return True
    End Function

    Private Sub NUD_Group_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_Group.ValueChanged
        Dim GruppeNr As Integer

        ' Changes made while the page is not active are neither mapped nor saved.
        If Not PageActiveFlag Then
            Exit Sub
        End If

        ' Rebinds the slots with the same formula as ParamActive before the new group is
        ' persisted.
        For i As Integer = 1 To 16
            GruppeNr = CInt(NUD_Group.Value)
            Map.setObj(C_NBMap.E_MainIndex.LOCAL, i, 8248 + (i - 1) + (GruppeNr * 16), C_NBMap.E_ObjSize.ND_XWORD)
        Next

        WriteToRegistry()

        LV_GPIN.Focus()

    End Sub

    Private Sub LV_GPIN_AfterLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.LabelEditEventArgs) Handles LV_GPIN.AfterLabelEdit
        Dim WertPos, test, a As Integer

        If Not PageActiveFlag Then
            Exit Sub
        End If

        ' A cancelled edit (Nothing) or text that is no number leaves the slot unchanged.
        If e.Label Is Nothing OrElse Not IsNumeric(e.Label) Then
            Exit Sub
        End If
        a = CInt(e.Label)
        ' Values above 255 are dropped because each row holds one byte of a slot.
        If a > 255 Then
            Exit Sub
        End If

        WertPos = e.Item
        test = Map.getData(C_NBMap.E_MainIndex.LOCAL, (WertPos \ 2) + 1)
        ' Even rows replace the high byte and odd rows the low byte. For example, row 5 is slot 3:
        ' with data 4660 and a label of 7, (4660 And 65280) Or 7 gives 4615.
        If (WertPos And 1) = 0 Then
            test = (test And 255) Or (a * 256)
        Else
            test = (test And 65280) Or (a)
        End If

        Map.setData(C_NBMap.E_MainIndex.LOCAL, (WertPos \ 2) + 1, test)
    End Sub

    Private Sub BN_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Clear.Click
        Dim Get1 As Integer

        If Not PageActiveFlag Then
            Exit Sub
        End If

        ' Writes 0 into all sixteen slots, so both byte rows of every slot show 0 after the next
        ' update.
        For i As Integer = 1 To 16
            Get1 = 0
            Map.setData(C_NBMap.E_MainIndex.LOCAL, i, Get1)
        Next

    End Sub

End Class
