''' <summary>
''' Edits two locally mapped values: a gain shown on a slider, and one bit of a flag word shown as a
''' checkbox. ParamActive registers both map entries before the base activation runs. ParamUpdate
''' copies valid map data into the controls, and the scroll and click handlers write user changes
''' back to the map only while the page is active.
''' </summary>
Public Class ParamMotorAutoComm
    Inherits C_ParamPage

#Region "Enumerationen"
#End Region

#Region "Variablen-Deklaration"

#Region "private Members"
    Private m_iAk_Gain As Integer
    Private m_iFreigabe0 As Integer
#End Region

#End Region

#Region "Konstruktor"
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub
#End Region

#Region "Implementierung abstrakter Methoden"

    Public Overrides Sub ParamActive()
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 2)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HC052, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HFF3C, C_NBMap.E_ObjSize.ND_FLAG)
        MyBase.ParamActive()
    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        If (Map.isValid(C_NBMap.E_MainIndex.LOCAL)) Then
            ' Limiting the value to 127 holds it inside the slider's 0 to 127 range,
            ' since TrackBar.Value throws outside Minimum to Maximum.
            m_iAk_Gain = Math.Min(Map.getData(C_NBMap.E_MainIndex.LOCAL, 1), 127)
            m_iFreigabe0 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            TB_AK_Gain.Value = m_iAk_Gain
            ' Shows the gain as a share of 127, so a value of 64 gives 6400 / 127 = 50.39,
            ' displayed as 50.4%.
            LB_AK_Gain.Text = ((CDbl(m_iAk_Gain * 100) / 127.0).ToString("0.0") + "%")
            ' Only bit 2 of the flag word drives the checkbox, and the click handler sets or
            ' clears that bit alone.
            CB_Freigabe0Bit2.Checked = Not ((m_iFreigabe0 And &H4) = 0)
        Else
            ' On invalid data the slider and checkbox keep their last values, and only the label
            ' drops its number.
            LB_AK_Gain.Text = "--"
        End If
        Return True
    End Function
#End Region

#Region "Innere und eigene Methoden"
    Private Sub TB_AK_Gain_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_AK_Gain.Scroll
        If PageActiveFlag Then
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, TB_AK_Gain.Value)
        End If
    End Sub

    Private Sub CB_Freigabe0Bit2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Freigabe0Bit2.Click
        If PageActiveFlag Then
            If CB_Freigabe0Bit2.Checked Then
                Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 2, &H4)
            Else
                Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 2, &H4)
            End If
            NeedNoReset = False
        End If
    End Sub
#End Region

End Class
