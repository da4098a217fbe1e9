' A parameter page built on ND30Cfg.C_ParamPage that lays out eight byte rows, each with a byte
' label, an address-name label and a high/low combo box, beside a register list view and a send
' checkbox. The constructor first hands the dictionary and map to the base page, then creates the
' designer controls, and only then calls ParamInit, so ParamInit runs with every control already
' in place. Per-byte arrays hold values and combo-box state for the byte positions 0 to 7.
Partial Public Class ParamCANBusTPDO
    Inherits ND30Cfg.C_ParamPage

    ''' <summary>
    ''' Holds designer components; it may stay Nothing, which Dispose checks before disposing it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LB_Byte0 As System.Windows.Forms.Label
    Friend WithEvents LB_Byte1 As System.Windows.Forms.Label
    Friend WithEvents LB_Byte2 As System.Windows.Forms.Label
    Friend WithEvents LB_Byte3 As System.Windows.Forms.Label
    Friend WithEvents LB_Byte4 As System.Windows.Forms.Label
    Friend WithEvents LB_Byte5 As System.Windows.Forms.Label
    Friend WithEvents LB_Byte6 As System.Windows.Forms.Label
    Friend WithEvents LB_Byte7 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LB_PDTelegram As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LV_Register As System.Windows.Forms.ListView
    ''' <summary>
    ''' The eight combo boxes are declared out of index order, but each name's number still gives
    ''' its byte position.
    ''' </summary>
    Friend WithEvents CB_HighLow0 As System.Windows.Forms.ComboBox
    Friend WithEvents CB_HighLow1 As System.Windows.Forms.ComboBox
    Friend WithEvents CB_HighLow2 As System.Windows.Forms.ComboBox
    Friend WithEvents CB_HighLow3 As System.Windows.Forms.ComboBox
    Friend WithEvents CB_HighLow6 As System.Windows.Forms.ComboBox
    Friend WithEvents CB_HighLow4 As System.Windows.Forms.ComboBox
    Friend WithEvents CB_HighLow7 As System.Windows.Forms.ComboBox
    Friend WithEvents CB_HighLow5 As System.Windows.Forms.ComboBox
    Friend WithEvents CB_SendIstTele As System.Windows.Forms.CheckBox
    Friend WithEvents LB_AddrName0 As System.Windows.Forms.Label
    Friend WithEvents LB_AddrName1 As System.Windows.Forms.Label
    Friend WithEvents LB_AddrName2 As System.Windows.Forms.Label
    Friend WithEvents LB_AddrName3 As System.Windows.Forms.Label
    Friend WithEvents LB_AddrName4 As System.Windows.Forms.Label
    Friend WithEvents LB_AddrName5 As System.Windows.Forms.Label
    Friend WithEvents LB_AddrName6 As System.Windows.Forms.Label

    Dim m_iCANCfg As Integer            'CANOpen Konfiguration
    Dim m_iCANSlaveBit8 As Integer
    ''' <summary>
    ''' In VB an array declared with (7) has upper bound 7, so it has eight elements with indices 0
    ''' to 7, one per byte.
    ''' </summary>
    Dim m_iCANSlaveB(7) As Integer       '8 Werte (1 Byte)
    ''' <summary>
    ''' These three control arrays also have eight slots each, the same as the eight byte labels and
    ''' eight combo boxes.
    ''' </summary>
    Dim LB_ByteAll(7) As Label          'Liste LabelByte0....7
    Dim LB_AddrNameAll(7) As Label      'Liste LabelAddrName0...7
    Dim CB_HighLowAll(7) As ComboBox    'Liste ComboBoxHighLow0...7

    ''' <summary>
    ''' One flag and one saved text per combo box; the flags start as False and the texts as Nothing
    ''' until assigned.
    ''' </summary>
    Dim m_bBeforeDropDown(7) As Boolean    'vor Dropdown...
    Dim m_sPrevText(7) As String           'Text ComboBox vor dem Dropdown


    ''' <summary>
    ''' Both arguments are passed unchanged to the base constructor before any control exists.
    ''' </summary>
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.ParamInit()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on an explicit dispose.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base page is disposed in both cases, whatever the value of disposing.
        MyBase.Dispose(disposing)
    End Sub


End Class
