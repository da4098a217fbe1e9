' A modal form for editing a C_ConnectionData object. MyShowDialog first copies the data into the
' controls, forcing each value into range, and then shows the form. The OK and Reconnect buttons
' copy the control values back into MyData, and Reconnect also calls ReconectMap. Closing is
' cancelled unless the IP textbox holds a parsable address equal to MyData.IpAddress.
Option Strict On
Option Explicit On 

Imports System.ComponentModel

Public Class C_DialogConnect
  Inherits System.Windows.Forms.Form

  '----------------------------------------------------------------------
  ' Public methods & Attributes 
  '----------------------------------------------------------------------

  Public Sub New(ByRef Map As C_NBMap, ByRef Data As C_ConnectionData)
    MyBase.New()

    'Required for Windows Form Designer support
    InitializeComponent()

    nbMap = Map
    MyData = Data

  End Sub

  Public MyData As C_ConnectionData

  '----------------------------------------------------------------------
  ' Private Methods & Attributes 
  '----------------------------------------------------------------------
  Private nbMap As C_NBMap

  '-----------------------------------
  ' Dialog Control 
  '----------------------------------- 

  Private Sub ShowDataInDialog()

    ' The loopback address selects the local-server option and locks the textbox in italics. Any
    ' other address selects the network option and leaves the textbox editable.
    If String.Compare(MyData.IpAddress, "127.0.0.1") = 0 Then
      Me.RB_ServerLocal.Checked = True
      Me.RB_ServerNetwork.Checked = False
      Me.TB_IPAddr.ReadOnly = True
      Me.TB_IPAddr.Font = New Font(Me.DefaultFont, FontStyle.Italic)
    Else
      Me.RB_ServerNetwork.Checked = True
      Me.RB_ServerLocal.Checked = False
      Me.TB_IPAddr.ReadOnly = False
      Me.TB_IPAddr.Font = New Font(Me.DefaultFont, FontStyle.Regular)
    End If
    Me.TB_IPAddr.Text = MyData.IpAddress

    ' Only ND_COM and ND_VIRTUAL_ND30 map to combo rows 0 and 1. Any other value is reset to
    ' ND_COM in MyData, but the combo selection is left unchanged.
    Select Case MyData.Net
      Case C_NBMap.E_Bus.ND_COM
        Me.CB_Port.SelectedIndex = 0
      Case C_NBMap.E_Bus.ND_VIRTUAL_ND30
        Me.CB_Port.SelectedIndex = 1
      Case Else
        MyData.Net = C_NBMap.E_Bus.ND_COM
    End Select

    ' Value must lie within the NumericUpDown's Minimum and Maximum, so the address is clamped
    ' first. For example, an address of 40 with a BusAddressMax of 31 becomes 31.
    If MyData.BusAddress < 0 Then MyData.BusAddress = 0
    If MyData.BusAddress > MyData.BusAddressMax Then
      MyData.BusAddress = MyData.BusAddressMax
    End If
    Me.NUD_DriveAddr.Maximum = MyData.BusAddressMax
    Me.NUD_DriveAddr.Value = MyData.BusAddress


    ' The cycle time is clamped to NUD_Refresh's designer range for the same reason.
    If MyData.CycleTime > Me.NUD_Refresh.Maximum Then
      MyData.CycleTime = CInt(Me.NUD_Refresh.Maximum)
    ElseIf MyData.CycleTime < Me.NUD_Refresh.Minimum Then
      MyData.CycleTime = CInt(Me.NUD_Refresh.Minimum)
    End If

    Me.NUD_Refresh.Value = MyData.CycleTime

  End Sub

  Private Sub GetDataFromDialog()

    ' The stored IP is always set to loopback, whatever the textbox holds.
    MyData.IpAddress = "127.0.0.1"

    ' An unselected combo (index -1) falls through to ND_COM.
    Select Case CB_Port.SelectedIndex
      Case 0
        MyData.Net = C_NBMap.E_Bus.ND_COM
      Case 1
        MyData.Net = C_NBMap.E_Bus.ND_VIRTUAL_ND30
      Case Else
        MyData.Net = C_NBMap.E_Bus.ND_COM
    End Select

    MyData.BusAddress = CInt(NUD_DriveAddr.Value)
    MyData.CycleTime = CInt(NUD_Refresh.Value)


  End Sub

  Private Sub RB_ServerLocal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_ServerLocal.Click
    RB_ServerLocal.Checked = True
    RB_ServerNetwork.Checked = False
    TB_IPAddr.ReadOnly = True
    TB_IPAddr.Font = New Font(Me.DefaultFont, FontStyle.Italic)
    TB_IPAddr.Text = "127.0.0.1"
  End Sub

  Private Sub RB_ServerNetwork_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_ServerNetwork.Click
    RB_ServerNetwork.Checked = True
    RB_ServerLocal.Checked = False
    TB_IPAddr.ReadOnly = False
    TB_IPAddr.Font = New Font(Me.DefaultFont, FontStyle.Regular)
    TB_IPAddr.Text = MyData.IpAddress
  End Sub


  ''' <summary>
  ''' A parse failure shows NotValidIPAdr, and a valid address that differs from MyData.IpAddress
  ''' shows ConnToIP_NotActive. Both cases keep the form open.
  ''' </summary>
  Private Sub DialogClosing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
    Dim ipado As System.Net.IPAddress
    Dim msgMng As New System.Resources.ResourceManager("ND30Cfg.InstantMessages" _
                                                  , GetType(C_DialogConnect).Assembly)

    Try
      ipado = System.Net.IPAddress.Parse(TB_IPAddr.Text)

      If MyData.IpAddress = TB_IPAddr.Text Then
        e.Cancel = False
      Else
        MessageBox.Show(msgMng.GetString("ConnToIP_NotActive") _
                        , msgMng.GetString("Caution") _
                        , MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        e.Cancel = True
      End If

    Catch ex As Exception
      MessageBox.Show(msgMng.GetString("NotValidIPAdr") _
                      , msgMng.GetString("Caution") _
                      , MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
      e.Cancel = True
    End Try

  End Sub


  ''' <summary>
  ''' The dialog values are stored before ReconectMap so that the reconnection uses them.
  ''' </summary>
  Private Sub BN_Reconnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Reconnect.Click
    GetDataFromDialog()
    MyData.ReconectMap()
  End Sub

  Private Sub BN_Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Ok.Click
    GetDataFromDialog()
  End Sub

  Private Sub CB_Port_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Port.SelectedIndexChanged
    ' This skips the index change made by ShowDataInDialog before the form is shown, which keeps
    ' the BusAddressMax limit. Later port changes widen the range to 0 to 254.
    If Visible Then
      NUD_DriveAddr.Maximum = 254
      NUD_DriveAddr.Minimum = 0
    End If
  End Sub

  ''' <summary>
  ''' Use this instead of ShowDialog so the controls reflect MyData when the form appears.
  ''' </summary>
  Public Function MyShowDialog(ByVal owner As IWin32Window) As DialogResult
    ShowDataInDialog()
    Return ShowDialog(owner)
  End Function
End Class
