Public Class ParamMonitorRAMEditor
    Inherits C_ParamPage

#Region "C_ParamPage functions implementations(public 'ParamActive''ParamUpdate')"

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ParamInit()

        VisibleAbUserLevel = C_Dictionary.E_AccessLevel.FACTORY
    End Sub

    Public Overrides Sub ParamActive()
        If (m_iAddr Mod 2) <> 0 Then
            m_iSize = C_NBMap.E_ObjSize.ND_BYTE
        End If

        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 1)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, m_iAddr, m_iSize)

        For AA As Integer = 0 To TB_COUNT - 1
            m_bTbModify(AA) = False
        Next

        MyBase.ParamActive()
    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        Dim iSizeBit As Integer

        If (m_iAddr Mod 2) <> 0 Then
            DUD_Size.Enabled = False
        Else
            DUD_Size.Enabled = True
        End If

        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) = True Then
            m_iValue = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)

            Dim regFunc As C_Dictionary.RegisterDefinition
            regFunc = Dic.RegisterByAddress(m_iAddr, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.ALL)

            If m_bTbModify(1) = False Then
                TB_Address.Text = Dic.Int2Hex(16, m_iAddr)
            End If

            Select Case m_iSize
                Case C_NBMap.E_ObjSize.ND_BYTE
                    DUD_Size.SelectedIndex = 0
                    iSizeBit = 8
                Case C_NBMap.E_ObjSize.ND_WORD
                    DUD_Size.SelectedIndex = 1
                    iSizeBit = 16
                Case C_NBMap.E_ObjSize.ND_LONG
                    DUD_Size.SelectedIndex = 2
                    iSizeBit = 32
            End Select

            If regFunc.Name <> "---" And regFunc.RegSize = iSizeBit Then
                LB_Name.Text = regFunc.Name
            Else
                LB_Name.Text = String.Empty
            End If

            If m_bTbModify(2) = False Then
                TB_Value.Text = Dic.Int2Hex(iSizeBit, m_iValue)
            End If

            If LB_Name.Text <> String.Empty Then
                LB_AccessLevel.Text = regFunc.RegClass.ToString
                LB_AccessType.Text = regFunc.Access.ToString
            Else
                LB_AccessLevel.Text = String.Empty
                LB_AccessType.Text = String.Empty
            End If
        Else
            If m_bTbModify(1) = False Then TB_Address.Text = "--"
            If m_bTbModify(2) = False Then TB_Value.Text = "--"
            LB_AccessLevel.Text = "--"
            LB_AccessType.Text = "--"
            LB_Name.Text = "--"
        End If

        Return True
    End Function

#End Region

    ' Local Variables.
    Private m_iAddr As Integer ' RAM address.
    Private m_iSize As C_NBMap.E_ObjSize ' Limited Option.
    Private Const TB_COUNT As Integer = 3 ' Count of textbox.
    Private m_bTbModify(TB_COUNT - 1) As Boolean ' Using modify textbox or not.
    Private m_iValue As Integer ' Retrieve value from local map.

#Region "Local Functions"
    Private Sub ParamInit()
        ' Read Registry.No value then use default value.
        Dim configRegistry As Microsoft.Win32.RegistryKey, iSize As Int32
        Try
            configRegistry = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg\AddressMonitor")

            m_iAddr = CInt(configRegistry.GetValue("Address", 490))
            iSize = CInt(configRegistry.GetValue("Size", 8))

            configRegistry.Close()
        Catch ex As Exception
            m_iAddr = 490
            iSize = 8
            Map.logPrintf("ParamRAMEditor: Fail to read Registry!")
        End Try

        Select Case iSize
            Case 8
                m_iSize = C_NBMap.E_ObjSize.ND_BYTE
            Case 16
                m_iSize = C_NBMap.E_ObjSize.ND_WORD
            Case 32
                m_iSize = C_NBMap.E_ObjSize.ND_LONG
        End Select

        If (m_iAddr Mod 2) <> 0 Then
            m_iSize = C_NBMap.E_ObjSize.ND_BYTE
        End If
    End Sub

    Private Sub DUD_Size_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD_Size.SelectedItemChanged
        Dim eTempSize As C_NBMap.E_ObjSize

        If PageActiveFlag Then
            Select Case DUD_Size.SelectedIndex
                Case 0
                    eTempSize = C_NBMap.E_ObjSize.ND_BYTE
                Case 1
                    eTempSize = C_NBMap.E_ObjSize.ND_WORD
                Case 2
                    If Map.checkValidAddr(m_iAddr, C_NBMap.E_ObjSize.ND_LONG, False) Then
                        eTempSize = C_NBMap.E_ObjSize.ND_LONG
                    Else
                        eTempSize = m_iSize
                    End If
            End Select

            If eTempSize <> m_iSize Then
                m_iSize = eTempSize

                If (m_iAddr Mod 2) <> 0 Then
                    m_iSize = C_NBMap.E_ObjSize.ND_BYTE
                End If

                Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, m_iAddr, m_iSize)
            End If

            GB_EditRAM.Focus() ' Push other control focus.
        End If
    End Sub

    Private Sub ParamRAMEditor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        If PageActiveFlag Then
            For AA As Integer = 0 To TB_COUNT - 1
                m_bTbModify(AA) = False
            Next
        End If
    End Sub

#Region "Textbox modify event handler"
    Private Sub TB_All_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Address.Leave, TB_Value.Leave
        Dim iTagId As Integer

        If PageActiveFlag Then
            iTagId = CType(sender, TextBox).Tag
            m_bTbModify(iTagId) = False
        End If
    End Sub

    Private Sub TB_All_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Address.Enter, TB_Value.Enter
        Dim iTagId As Integer

        If PageActiveFlag Then
            iTagId = CType(sender, TextBox).Tag
            m_bTbModify(iTagId) = True
        End If
    End Sub

    Private Sub TB_All_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_Address.KeyDown, TB_Value.KeyDown
        Dim iTagId As Integer
        Dim iSize As Int32

        If PageActiveFlag Then
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Escape Then
                If e.KeyCode = Keys.Enter Then
                    iTagId = CType(sender, TextBox).Tag
                    If iTagId = 1 Then
                        Try
                            m_iAddr = Dic.Hex2Int(16, CType(sender, TextBox).Text, 2)
                            If (m_iAddr Mod 2) <> 0 Then
                                m_iSize = C_NBMap.E_ObjSize.ND_BYTE
                            End If

                            Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, m_iAddr, m_iSize)
                        Catch ex As Exception

                        End Try
                    Else
                        Select Case m_iSize
                            Case C_NBMap.E_ObjSize.ND_BYTE
                                iSize = 8
                            Case C_NBMap.E_ObjSize.ND_WORD
                                iSize = 16
                            Case C_NBMap.E_ObjSize.ND_LONG
                                iSize = 32
                        End Select
                        Try
                            Dim iData As Integer
                            iData = Dic.Hex2Int(iSize, CType(sender, TextBox).Text, 2)
                            If iData = -1 Then Exit Try
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, iData)
                        Catch ex As Exception

                        End Try
                    End If
                End If
                iTagId = CType(sender, TextBox).Tag
                m_bTbModify(iTagId) = False

                GB_EditRAM.Focus() ' Push other control focus.
            Else
                iTagId = CType(sender, TextBox).Tag
                m_bTbModify(iTagId) = True
            End If
        End If
    End Sub
#End Region

#End Region

End Class
