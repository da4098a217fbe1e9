Partial Public Class ParamMonitorXRam
    Inherits ND30Cfg.C_ParamPage

    ''' <summary>
    ''' One row of the monitor. The two Modif flags are True while the user edits that row's box, so
    ''' the refresh leaves the typed text alone.
    ''' </summary>
    Private Structure T_XRAM_Moni
        Dim XAddress As Integer
        Dim Value As Integer
        Dim TB_ValModif As Boolean
        Dim TB_AddrModif As Boolean
        Public Sub New(ByVal addr As Integer)
            XAddress = addr
            TB_ValModif = False
            TB_AddrModif = False
        End Sub
    End Structure

    ' Data Array for all controls
    Private m_Data(12) As T_XRAM_Moni

    ' Control Arrays
    Private TBArrayAddr(12) As TextBox
    ''' <summary>
    ''' Each array is declared with upper bound 12, so it holds 13 slots. Slot 0 stays unused and
    ''' slots 1 to 12 match the Tag of each row's text boxes.
    ''' </summary>
    Private TBArrayValue(12) As TextBox

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        ' Cette méthode d'appel est requise par le Concepteur Windows Form.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent()
        Me.ImageIndex = 12 ' Monitoring index
        VisibleAbUserLevel = 1 ' Minimum level to display
        ParamInit()
    End Sub

    ' Init the ParamPage (using paramName dictionnary)
    Private Sub ParamInit()
        Dim ctrl As Control
        Dim index As Integer
        Dim txt As TextBox

        ' init arrays
        For Each ctrl In Me.Controls
            If ctrl.Name.IndexOf("TB_Addr") > -1 Then
                ' select correct address text box
                txt = CType(ctrl, TextBox)
                ' The Tag strings "1" to "12" are the array index. Any control whose name contains
                ' TB_Addr or TB_Value must carry a numeric Tag in that range, or this conversion
                ' throws.
                index = CType(ctrl.Tag, Integer)
                TBArrayAddr(index) = txt
            ElseIf ctrl.Name.IndexOf("TB_Value") > -1 Then
                ' select correct value text box
                txt = CType(ctrl, TextBox)
                index = CType(ctrl.Tag, Integer)
                TBArrayValue(index) = txt
            End If
        Next

    End Sub

    ' Called when page is selected
    Public Overrides Sub ParamActive()
        Dim i As Integer

        ' Get registry Key
        Dim srk As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg\XRamMonitor")

        ' Init the mapping for local values (register and variables)
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 12)

        ' Init all global variables
        For i = 1 To 12
            ' Init Addr from registry
            Try
                ' Registry values are named "1" to "12". A missing value falls back to 8192, and
                ' an unreadable one is logged and also falls back to 8192.
                m_Data(i).XAddress = CInt(srk.GetValue(i.ToString("0"), 8192))
            Catch ex As Exception
                Map.logPrintf("ParamXRamMonitor: Fail to read Registry!")
                m_Data(i).XAddress = 8192
            End Try

            ' The map reads from this address, and ParamUpdate shows whatever the map holds.
            Map.setObj(C_NBMap.E_MainIndex.LOCAL, i, m_Data(i).XAddress, C_NBMap.E_ObjSize.ND_XWORD)

            ' Reset modif status
            m_Data(i).TB_AddrModif = False
            m_Data(i).TB_ValModif = False
        Next

        ' Close registry
        srk.Close()

        MyBase.ParamActive()
    End Sub

    ' Called every second to update display
    Public Overrides Function ParamUpdate() As Boolean
        Dim i As Integer

        ' Display Value in Hexa
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            For i = 1 To 12
                ' get value from Map
                m_Data(i).Value = Map.getData(C_NBMap.E_MainIndex.LOCAL, i)

                ' Update Addr if not currently being modified
                If Not m_Data(i).TB_AddrModif Then
                    ' The address shown comes back from the map, not from m_Data, so it reflects
                    ' what the map actually took.
                    TBArrayAddr(i).Text = Dic.Int2Hex(16, Map.getAddr(C_NBMap.E_MainIndex.LOCAL, i))
                End If

                ' Update Value if not currently being modified
                If Not m_Data(i).TB_ValModif Then
                    TBArrayValue(i).Text = Dic.Int2Hex(16, m_Data(i).Value)
                End If
            Next
        Else
            For i = 1 To 12
                If Not m_Data(i).TB_AddrModif Then
                    ' While the map is invalid, every box not being edited shows "--".
                    TBArrayAddr(i).Text = "--"
                End If
                If Not m_Data(i).TB_ValModif Then
                    TBArrayValue(i).Text = "--"
                End If
            Next
        End If

        'No write on reset/leave -> so no NeedNoReset
        ParamUpdate = NeedNoReset
        ' The flag is returned as it stood, then set to True for the following calls.
        NeedNoReset = True
    End Function

#Region "Generic Page Handler"
    Private Sub TB_All_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Addr1.Enter, TB_Addr2.Enter, TB_Addr3.Enter, TB_Addr4.Enter, TB_Addr5.Enter, TB_Addr6.Enter, _
    TB_Addr7.Enter, TB_Addr8.Enter, TB_Addr9.Enter, TB_Addr10.Enter, TB_Addr11.Enter, TB_Addr12.Enter, _
    TB_Value1.Enter, TB_Value2.Enter, TB_Value3.Enter, TB_Value4.Enter, TB_Value5.Enter, TB_Value6.Enter, _
    TB_Value7.Enter, TB_Value8.Enter, TB_Value9.Enter, TB_Value10.Enter, TB_Value11.Enter, TB_Value12.Enter
        Dim index As Integer
        Dim txtName As String

        ' Events arriving while the page is not active leave the edit flags untouched.
        If Me.PageActiveFlag Then
            ' get Text box index
            index = CType(CType(sender, TextBox).Tag, Integer)

            ' get text box name to determine if it is the addr or the value
            txtName = CType(sender, TextBox).Name

            If txtName.IndexOf("TB_Addr") > -1 Then
                ' The register address text box
                m_Data(index).TB_AddrModif = True
            ElseIf txtName.IndexOf("TB_Value") > -1 Then
                ' The register value text box
                m_Data(index).TB_ValModif = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Leaving a box only ends editing. Text typed without Enter is discarded at the next refresh.
    ''' </summary>
    Private Sub TB_All_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Addr1.Leave, TB_Addr2.Leave, TB_Addr3.Leave, TB_Addr4.Leave, TB_Addr5.Leave, TB_Addr6.Leave, _
    TB_Addr7.Leave, TB_Addr8.Leave, TB_Addr9.Leave, TB_Addr10.Leave, TB_Addr11.Leave, TB_Addr12.Leave, _
    TB_Value1.Leave, TB_Value2.Leave, TB_Value3.Leave, TB_Value4.Leave, TB_Value5.Leave, TB_Value6.Leave, _
    TB_Value7.Leave, TB_Value8.Leave, TB_Value9.Leave, TB_Value10.Leave, TB_Value11.Leave, TB_Value12.Leave
        Dim index As Integer
        Dim txtName As String

        If Me.PageActiveFlag Then
            ' get Text box index
            index = CType(CType(sender, TextBox).Tag, Integer)

            ' get text box name to determine if it is the addr or the value
            txtName = CType(sender, TextBox).Name

            If txtName.IndexOf("TB_Addr") > -1 Then
                ' The register address text box
                m_Data(index).TB_AddrModif = False
            ElseIf txtName.IndexOf("TB_Value") > -1 Then
                ' The register value text box
                m_Data(index).TB_ValModif = False
            End If

        End If
    End Sub
    ''' <summary>
    ''' Leaving the page clears every edit flag, so all rows refresh on the next visit.
    ''' </summary>
    Private Sub ParamXRamMonitor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        Dim i As Integer

        If Me.PageActiveFlag Then
            ' Init all global variables
            For i = 1 To 12
                ' Reset modif status
                m_Data(i).TB_AddrModif = False
                m_Data(i).TB_ValModif = False
            Next
        End If
    End Sub
    Private Sub TB_All_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_Addr1.KeyDown, TB_Addr2.KeyDown, TB_Addr3.KeyDown, TB_Addr4.KeyDown, TB_Addr5.KeyDown, TB_Addr6.KeyDown, _
    TB_Addr7.KeyDown, TB_Addr8.KeyDown, TB_Addr9.KeyDown, TB_Addr10.KeyDown, TB_Addr11.KeyDown, TB_Addr12.KeyDown, _
    TB_Value1.KeyDown, TB_Value2.KeyDown, TB_Value3.KeyDown, TB_Value4.KeyDown, TB_Value5.KeyDown, TB_Value6.KeyDown, _
    TB_Value7.KeyDown, TB_Value8.KeyDown, TB_Value9.KeyDown, TB_Value10.KeyDown, TB_Value11.KeyDown, TB_Value12.KeyDown

        Dim newVal As Integer
        Dim index As Integer
        Dim txtName As String

        If Me.PageActiveFlag Then
            ' get Text box index
            index = CType(CType(sender, TextBox).Tag, Integer)

            ' get text box name to determine if it is the addr or the value
            txtName = CType(sender, TextBox).Name

            ' Enter commits and Escape discards. Both end editing so the refresh takes over again.
            ' Any other key marks the box as being edited.
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Escape Then
                ' Enter or Escape pressed -> End of editing
                If e.KeyCode = Keys.Enter Then
                    ' A failed parse or map call stores nothing. Because the flag is cleared
                    ' below, the next refresh restores the current value.
                    Try
                        If txtName.IndexOf("TB_Addr") > -1 Then
                            ' The register address text box
                            newVal = Dic.Hex2Int(16, CType(sender, TextBox).Text, 2)
                            If newVal = -1 Then Exit Try
                            ' The order is m_Data, then the map, then the registry. If the map
                            ' call throws, the registry keeps the previous address.
                            m_Data(index).XAddress = newVal

                            ' Update mapping on the fly
                            Map.setObj(C_NBMap.E_MainIndex.LOCAL, index, newVal, C_NBMap.E_ObjSize.ND_XWORD)

                            ' write registry
                            WriteRegistry(index, newVal)
                        ElseIf txtName.IndexOf("TB_Value") > -1 Then
                            ' The register value text box
                            newVal = Dic.Hex2Int(16, CType(sender, TextBox).Text, 2)
                            If newVal = -1 Then Exit Try
                            ' Values are written only to the map and are never persisted. The next
                            ' refresh shows what the map reads back.
                            m_Data(index).Value = newVal

                            ' Update mapping on the fly
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, index, newVal)

                        End If
                    Catch ex As Exception
                    End Try
                End If

                ' Abort or Enter pressed -> End of editing
                If txtName.IndexOf("TB_Addr") > -1 Then
                    ' The register address text box
                    m_Data(index).TB_AddrModif = False
                ElseIf txtName.IndexOf("TB_Value") > -1 Then
                    ' The register value text box
                    m_Data(index).TB_ValModif = False
                End If
            Else
                ' Start or in progress editing    
                If txtName.IndexOf("TB_Addr") > -1 Then
                    ' The register address text box
                    m_Data(index).TB_AddrModif = True
                ElseIf txtName.IndexOf("TB_Value") > -1 Then
                    ' The register value text box
                    m_Data(index).TB_ValModif = True
                End If
            End If
        End If
    End Sub
#End Region

    ''' <summary>
    ''' The address is stored as an Integer under the row number, the same name ParamActive reads.
    ''' CreateSubKey opens the key, or creates it on first use.
    ''' </summary>
    Private Sub WriteRegistry(ByVal index As Integer, ByVal addr As Integer)
        ' Get registry Key
        Dim srk As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg\XRamMonitor")
        srk.SetValue(index.ToString("0"), addr)
        ' Close registry
        srk.Close()
    End Sub
End Class
