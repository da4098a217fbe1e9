''' <summary>
''' Holds the connection settings (net type, bus address, cycle time, IP address) and pushes them
''' into the shared map and cycle timer. The constructor sets defaults, then reads the net type and
''' cycle time from the current user's registry. SelectConnectionData lets the dialog edit the
''' fields, then stores and applies them. ApplyConnectionData assigns the same net and address to
''' every main index and restarts the timer. ReconectMap reopens the map on loopback and stores the
''' settings only if a connection opens, so only Net and CycleTime persist between runs.
''' </summary>
Public Class C_ConnectionData
#Region " Zugriff auf andere Elemente "
    Private MyMap As C_NBMap
    Private MyTimer As Windows.Forms.Timer
#End Region
#Region " Verbindungsdaten "
    Private Dialog As C_DialogConnect
    Public IpAddress As String

    Public Net As C_NBMap.E_Bus
    Public BusAddress As Integer
    Public BusAddressMax As Integer
    ''' <summary>
    ''' Used directly as the timer interval by ApplyConnectionData and persisted under
    ''' TimerInterval_ms.
    ''' </summary>
    Public CycleTime As Integer     ' (ms)
#End Region

#Region " Konstruktur / Destruktur "
    Sub New(ByRef map As C_NBMap, ByRef timer As Windows.Forms.Timer)
        MyMap = map
        MyTimer = timer


        ' RegistrySettingRead overwrites Net and CycleTime right after; IpAddress, BusAddress and
        ' BusAddressMax keep these values.
        IpAddress = "127.0.0.1"
        Net = C_NBMap.E_Bus.ND_VIRTUAL_ND30
        BusAddress = 0
        BusAddressMax = 255
        CycleTime = 500
        ' Einstellungen von Registry lesen
        RegistrySettingRead()
    End Sub
#End Region
#Region " Registry "

    Private Sub RegistrySettingStore()
        Try
            ' CreateSubKey opens the key or creates it, so storing also works on a first run.
            Dim reg As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg")
            reg.SetValue("NetSystem", CInt(Net))
            reg.SetValue("TimerInterval_ms", CycleTime)
            reg.Close()
        Catch ex As Exception
            MyMap.logPrintf("ConnectionData: Cannot write registry!")
        End Try
    End Sub
    Private Sub RegistrySettingRead()
        Try
            ' Creating the key here means a missing key yields an empty one, so GetValue falls
            ' back to its defaults instead of failing.
            Dim reg As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg")

            CycleTime = CInt(reg.GetValue("TimerInterval_ms", 500))
            ' A missing value yields ND_COM; the cast does no range check, so an unlisted stored
            ' number gives "UNKNOWN" in GetNetName.
            Net = CType(CInt(reg.GetValue("NetSystem", C_NBMap.E_Bus.ND_COM)), C_NBMap.E_Bus)

            reg.Close()
        Catch ex As Exception
            ' Any exception, such as a non-numeric stored value failing CInt, resets both settings
            ' together.
            CycleTime = 500
            Net = C_NBMap.E_Bus.ND_VIRTUAL_ND30
            MyMap.logPrintf("ConnectionData: Cannot read Registry")
        End Try
    End Sub
#End Region

    Public Sub ApplyConnectionData()
        ' Communication parameter
        MyMap.setConnection(C_NBMap.E_MainIndex.GLOBAL, Net, BusAddress, C_NBMap.E_Priority.NBP_HIGH)
        MyMap.setConnection(C_NBMap.E_MainIndex.GLOBAL_INFO, Net, BusAddress, C_NBMap.E_Priority.NBP_HIGH)
        MyMap.setConnection(C_NBMap.E_MainIndex.LOCAL, Net, BusAddress, C_NBMap.E_Priority.NBP_MEDIUM)
        MyMap.setConnection(C_NBMap.E_MainIndex.SCOPE, Net, BusAddress, C_NBMap.E_Priority.NBP_MEDIUM)
        MyMap.setConnection(C_NBMap.E_MainIndex.LOCAL_DATA, Net, BusAddress, C_NBMap.E_Priority.NBP_LOW)
        MyMap.setConnection(C_NBMap.E_MainIndex.SCOPE_DATA, Net, BusAddress, C_NBMap.E_Priority.NBP_LOW)
        MyMap.setConnection(C_NBMap.E_MainIndex.PARAMETER, Net, BusAddress, C_NBMap.E_Priority.NBP_LOW)

        ' Timer
        MyTimer.Stop()
        MyTimer.Interval = CycleTime
        MyTimer.Start()
    End Sub
    Public Sub ReconectMap()
        MyMap.close()
        IpAddress = "127.0.0.1"
        ' A non-zero result means open failed; one retry follows, and a second failure logs and
        ' returns before the settings are stored.
        Dim i As Integer = MyMap.open(IpAddress)
        If (i <> 0) Then
            MyMap.close()
            i = MyMap.open("127.0.0.1")
            If (i <> 0) Then
                MyMap.logPrintf("ConnectionData: Cannot startet socket connection!")
                Exit Sub
            End If
        End If
        RegistrySettingStore()
        Return
    End Sub


    Public Sub SelectConnectionData(ByRef Owner As System.Windows.Forms.IWin32Window)
        Dialog = New C_DialogConnect(MyMap, Me)
        Dialog.MyShowDialog(Owner)
        ' The dialog result is not checked, so settings are stored and applied however the dialog
        ' closes.
        RegistrySettingStore()
        ApplyConnectionData()
    End Sub
    Public Function GetNetName() As String
        Dim sCaption As String

        Select Case Net
            Case C_NBMap.E_Bus.ND_COM
                sCaption = "COM"
            Case C_NBMap.E_Bus.ND_VIRTUAL_ND30
                sCaption = "VIRTUAL"
            Case Else
                sCaption = "UNKNOWN"
        End Select
        Return sCaption
    End Function
    Public Function GetBusAddressName() As String
        ' Format "0" gives a plain integer, e.g. 7 becomes "7".
        Dim iAdr As String = BusAddress.ToString("0")
        Return iAdr
    End Function

End Class
