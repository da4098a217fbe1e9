Public Class ParamTestEndStufe
    Inherits C_ParamPage

    Private m_iSwVersion As Integer             ' present used Software Version
    Private m_bMotorKabelMonitor As Boolean     ' Motor Kabel Monitor is active

	Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
		MyBase.New(d, m)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        VisibleAbUserLevel = 2      ' this Page is visible from this Userlevel
	End Sub

#Region "Methods to be overriden"
    Public Overrides Sub ParamActive()
        ' set max Index for Local and Downloaded Dictionary 
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 4)

        ' Local indices 1 to 4 must stay within the max index 4 set above; the start and stop
        ' routines address them by these numbers.
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HFF3D, C_NBMap.E_ObjSize.ND_FLAG)     ' 65341d - Software Version
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HC404, C_NBMap.E_ObjSize.ND_BYTE)     ' 50180d - Kennung PS-Stufe APL v3.X
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HF000, C_NBMap.E_ObjSize.ND_BYTE)     ' 61440d - Kennung PS-Stufe APL v1.Y
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &HF001, C_NBMap.E_ObjSize.ND_BYTE)     ' 61441d - Kennung PS-Stufe APL v2.Z (HW V.B)

        MyBase.ParamActive()      ' call Base Class: Generate and Update Parameter base on dictionary list entries 
    End Sub

    ' ****************************************************************************
    ' Function:     ParamUpdate
    ' 
    ' Description:  This Routine checks if the receive data are valid and 
    '               update all screen information.
    '               in case of reset obj no automatic update of parameter during
    '               reset phase allowed
    '               
    ' Returns:      yes / no update
    ' ****************************************************************************
    Public Overrides Function ParamUpdate() As Boolean        ' update all parameters on screen
        ' update shall be done also if actual page is switched Off (from dictionary if received)
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) AndAlso Not CB_StartStop.Checked Then
            ' If the map is not valid the previous value is kept; before the first valid read it
            ' is 0, so the cable monitor counts as inactive.
            m_iSwVersion = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
        End If

        ' Returns the pending flag before re-arming it, so one False set by StopEndStufeTest gives
        ' exactly one "no update" result, then updates resume.
        ParamUpdate = Me.NeedNoReset
        Me.NeedNoReset = True
    End Function

#End Region

#Region "my General Methods for this Page"
    Private Sub StartEndStufeTest()
        ' First Check / Set the Software Version Variable
        If (m_iSwVersion And &H8) Then    ' V2.Z -> HW VB
            m_bMotorKabelMonitor = True
        Else
            m_bMotorKabelMonitor = False
        End If

        ' switch on Power Supply Stufe Test on Device Side
        Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 1, &H8)

        ' reset End Phase Monitor Flag only once per start
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, &H0)
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, &H0)
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, &H0)
    End Sub

    Private Sub StopEndStufeTest()
        ' The reset is still requested when the bit is left set.
        If m_bMotorKabelMonitor Then
            ' leave Motor Kabel monitor switched ON
            Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 1, &H8)
        Else
            ' switch Off Power Supply Stufe Test on Device Side
            Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 1, &H8)
        End If

        ' The next ParamUpdate returns False once, which requests the device reset after the stop.
        Me.NeedNoReset = False      ' reset only once per stop
    End Sub
#End Region

#Region "Events Handling of Class"
    Private Sub CB_StartStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_StartStop.Click
        ' Clicks are ignored while the page is inactive.
        If Me.PageActiveFlag = True Then
            If CB_StartStop.Checked = True Then
                CB_StartStop.Text = "Stop"
                Me.StartEndStufeTest()
            Else
                CB_StartStop.Text = "Start"
                Me.StopEndStufeTest()
            End If
        End If
    End Sub
#End Region
End Class
