' Displays a connection state by showing one of three child controls and hiding the other two.
' SetConnState stores the requested state and calls RefreshState to update visibility. On resize,
' every child is stretched and hidden first, and RefreshState then brings back the one that
' matches the stored state.
Partial Public Class ConnectionState

    Public Enum E_ConnState
        ConnOk
        ConnPending
        ConnError
    End Enum

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub ConnectionState_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Dim CTempLabel As System.Windows.Forms.Label

        ' Each child control is stretched to fill the whole control from the origin and then
        ' hidden, so all three indicators overlap exactly.
        For Each CTempLabel In Me.Controls
            CTempLabel.Size = Me.Size
            CTempLabel.Location = New System.Drawing.Point(0, 0)
            CTempLabel.Hide()
        Next


        RefreshState()
    End Sub

    Private Sub RefreshState()
        Select Case m_ActualState
            Case E_ConnState.ConnOk
                PB_Ok.Show()
                PB_Pending.Hide()
                PB_Error.Hide()
            Case E_ConnState.ConnPending
                PB_Ok.Hide()
                PB_Pending.Show()
                PB_Error.Hide()
            Case E_ConnState.ConnError
                PB_Ok.Hide()
                PB_Pending.Hide()
                PB_Error.Show()
        End Select
    End Sub

    ''' <summary>
    ''' Starts as ConnOk, so the Ok indicator is the one shown until SetConnState is first called.
    ''' </summary>
    Private m_ActualState As E_ConnState = E_ConnState.ConnOk

    Public Sub SetConnState(ByVal DesState As E_ConnState)
        m_ActualState = DesState
        RefreshState()
    End Sub

End Class
