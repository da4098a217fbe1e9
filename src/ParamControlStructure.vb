' Shows and edits which device registers feed five control inputs, plus a mode byte, through combo
' boxes, and writes the same settings into an HTML report. ParamActive binds six local map slots
' to device objects. ParamUpdate reads those slots back into the fields, enables combos by the
' mode byte, and shows each stored address as a register name or as hex. One shared selection
' handler turns a chosen name back into an address and writes it to the slot named by the combo's
' Tag. FormatHTML reads the same objects from a memory map and overwrites the cached fields with
' them.
Option Strict On

Imports ND30Cfg.C_NBMap
Imports System.IO

Public Class ParamControlStructure

#Region "Variables"


  'Map variables
  Private m_iFrgmSoll As Integer
  ''' <summary>
  ''' Each of these five fields holds a register address read from its slot, not a measured value.
  ''' </summary>
  Private m_iFrgnSoll As Integer
  Private m_iFrgLageIst As Integer
  Private m_iFrgLageSoll As Integer
  Private m_iFrgSollwert As Integer
  ''' <summary>
  ''' Mode byte from slot 6. Zero and non-zero switch which combos can be edited.
  ''' </summary>
  Private m_inKp As Integer


#End Region

  Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
    MyBase.New(d, m)

    InitializeComponent()

    VisibleAbUserLevel = 1
  End Sub

  Public Overrides Sub ParamActive()

    ' Slots 1 to 6 are the indices ParamUpdate reads and the combo Tags point at, so adding a slot
    ' needs a higher maximum here.
    Map.setMaxIndex(E_MainIndex.LOCAL, 6)

    'ID65212 FrgMomSollLagGeschw
    Map.setObj(E_MainIndex.LOCAL, 1, 65212, E_ObjSize.ND_WORD)
    'ID65208 FrgNSollLageGeschw
    Map.setObj(E_MainIndex.LOCAL, 2, 65208, E_ObjSize.ND_WORD)
    'ID65320 FrgLageIst
    Map.setObj(E_MainIndex.LOCAL, 3, 65320, E_ObjSize.ND_WORD)
    'ID65190 FrgLageSoll
    Map.setObj(E_MainIndex.LOCAL, 4, 65190, E_ObjSize.ND_WORD)
    'ID65214 FrgSollwert
    Map.setObj(E_MainIndex.LOCAL, 5, 65214, E_ObjSize.ND_WORD)
    'ID65330 nKp
    Map.setObj(E_MainIndex.LOCAL, 6, 65330, E_ObjSize.ND_BYTE)

    ' All six slots are defined before the base call, so new setObj calls belong above it.
    MyBase.ParamActive()

  End Sub

  Public Overrides Function ParamUpdate() As Boolean
    Dim sTextName As String

    ' When the map is not valid, fields and combos keep their previous contents, and the function
    ' still returns True.
    If Map.isValid(E_MainIndex.LOCAL) Then

      m_iFrgmSoll = CInt(Map.getData(E_MainIndex.LOCAL, 1))
      m_iFrgnSoll = CInt(Map.getData(E_MainIndex.LOCAL, 2))
      m_iFrgLageIst = CInt(Map.getData(E_MainIndex.LOCAL, 3))
      m_iFrgLageSoll = CInt(Map.getData(E_MainIndex.LOCAL, 4))
      m_iFrgSollwert = CInt(Map.getData(E_MainIndex.LOCAL, 5))
      m_inKp = CInt(Map.getData(E_MainIndex.LOCAL, 6))

      ' Example: nKp = 0 enables only the torque combo. Any other value, such as 3, disables it
      ' and enables the other four.
      If (m_inKp = 0) Then
        CB_FrgMsoll.Enabled = True
        CB_FrgLageIst.Enabled = False
        CB_FrgLageSoll.Enabled = False
        CB_FrgNSoll.Enabled = False
        CB_FrgSollwert.Enabled = False
      Else
        CB_FrgMsoll.Enabled = False
        CB_FrgLageIst.Enabled = True
        CB_FrgLageSoll.Enabled = True
        CB_FrgNSoll.Enabled = True
        CB_FrgSollwert.Enabled = True
      End If

      ' Text is left alone while the list is open, so an update does not replace what the user is
      ' choosing.
      If (Not CB_FrgMsoll.DroppedDown) Then
        sTextName = Dic.RegisterByAddress(m_iFrgmSoll, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.READ_POSSIBLE).Name
        ' The dictionary returns the name "---" when no register matches. The raw address is then
        ' shown as hex text, which matches no list item.
        If (sTextName = "---") Then sTextName = Dic.Int2Hex(16, m_iFrgmSoll)
        CB_FrgMsoll.Text = sTextName
      End If
      If (Not CB_FrgNSoll.DroppedDown) Then
        sTextName = Dic.RegisterByAddress(m_iFrgnSoll, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.READ_POSSIBLE).Name
        If (sTextName = "---") Then sTextName = Dic.Int2Hex(16, m_iFrgnSoll)
        CB_FrgNSoll.Text = sTextName
      End If
      If (Not CB_FrgLageIst.DroppedDown) Then
        sTextName = Dic.RegisterByAddress(m_iFrgLageIst, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.READ_POSSIBLE).Name
        If (sTextName = "---") Then sTextName = Dic.Int2Hex(16, m_iFrgLageIst)
        CB_FrgLageIst.Text = sTextName
      End If
      If (Not CB_FrgLageSoll.DroppedDown) Then
        ' Address 0 is shown as "---" without a lookup, matching the handler, which maps "---"
        ' back to 0.
        If m_iFrgLageSoll <> 0 Then
          sTextName = Dic.RegisterByAddress(m_iFrgLageSoll, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.READ_POSSIBLE).Name
          If (sTextName = "---") Then sTextName = Dic.Int2Hex(16, m_iFrgLageSoll)
        Else
          sTextName = "---"
        End If
        CB_FrgLageSoll.Text = sTextName
      End If
      If (Not CB_FrgSollwert.DroppedDown) Then
        sTextName = Dic.RegisterByAddress(m_iFrgSollwert, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.READ_POSSIBLE).Name
        If (sTextName = "---") Then sTextName = Dic.Int2Hex(16, m_iFrgSollwert)
        CB_FrgSollwert.Text = sTextName
      End If

    End If

    Return True

  End Function

  Private Sub CB_All_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_FrgMsoll.SelectedIndexChanged, CB_FrgNSoll.SelectedIndexChanged, CB_FrgLageIst.SelectedIndexChanged, CB_FrgLageSoll.SelectedIndexChanged, CB_FrgSollwert.SelectedIndexChanged

    Dim iAddress As Integer
    Dim sTextName As String
    Dim rDic As C_Dictionary.RegisterDefinition

    ' Selection changes are ignored while the page is not active.
    If Not PageActiveFlag Then Exit Sub
    Dim cb As System.Windows.Forms.ComboBox = CType(sender, System.Windows.Forms.ComboBox)
    ' An address that matches no item puts hex text in the combo and leaves no selection.
    If cb.SelectedItem Is Nothing Then Exit Sub

    sTextName = cb.SelectedItem.ToString
    ' Choosing "---" stores address 0, which clears the source.
    If (sTextName = "---") Then
      iAddress = 0
    Else
      rDic = Dic.RegisterByName(sTextName, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS)
      ' A name the dictionary does not know leaves the map unchanged.
      If rDic.Name = "---" Then Exit Sub
      iAddress = rDic.Adress
    End If

    ' The combo's Tag must hold its slot number (1 to 5), e.g. Tag 3 writes slot 3, bound to
    ' object 65320. The write happens only when the address differs from the stored one.
    If iAddress <> CInt(Map.getData(E_MainIndex.LOCAL, CInt(cb.Tag))) Then
      Map.setData(E_MainIndex.LOCAL, CInt(cb.Tag), iAddress)
    End If

  End Sub

  ''' <summary>
  ''' Reads the addresses from the supplied memory map, not the live map. The mode byte is neither
  ''' read nor reported.
  ''' </summary>
  Public Overrides Function FormatHTML(ByRef rFile As StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean

    Dim memFrgMSoll, memFrgNSoll, memFrgLageIst, memFrgLageSoll, memFrgSollWert As C_ND30MemoryMap.T_MemoryMap

    'ID65212 FrgMomSollLagGeschw
    memFrgMSoll = MemMap.getMapContent(65212, E_ObjSize.ND_WORD)
    'ID65208 FrgNSollLageGeschw
    memFrgNSoll = MemMap.getMapContent(65208, E_ObjSize.ND_WORD)
    'ID65320 FrgLageIst
    memFrgLageIst = MemMap.getMapContent(65320, E_ObjSize.ND_WORD)
    'ID65190 FrgLageSoll
    memFrgLageSoll = MemMap.getMapContent(65190, E_ObjSize.ND_WORD)
    'ID65214 FrgSollwert
    memFrgSollWert = MemMap.getMapContent(65214, E_ObjSize.ND_WORD)

    ' A header row, then one row per register with its name and with its address and content in
    ' hex. The row order differs from the slot order.
    rFile.WriteLine("<h3>" & getTitle() & "</h3>")
    rFile.WriteLine("<table border=1 cellpadding=5>")

    rFile.WriteLine("<tr>")
    rFile.WriteLine("<th>Register" + "<th>Address" + "<th>Value")

    rFile.WriteLine("<tr>")
    rFile.WriteLine("<td>" & memFrgSollWert.sName)
    rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, memFrgSollWert.iAddr))
    rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, memFrgSollWert.iContent))

    rFile.WriteLine("<tr>")
    rFile.WriteLine("<td>" & memFrgLageIst.sName)
    rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, memFrgLageIst.iAddr))
    rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, memFrgLageIst.iContent))

    rFile.WriteLine("<tr>")
    rFile.WriteLine("<td>" & memFrgNSoll.sName)
    rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, memFrgNSoll.iAddr))
    rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, memFrgNSoll.iContent))

    rFile.WriteLine("<tr>")
    rFile.WriteLine("<td>" & memFrgMSoll.sName)
    rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, memFrgMSoll.iAddr))
    rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, memFrgMSoll.iContent))

    rFile.WriteLine("<tr>")
    rFile.WriteLine("<td>" & memFrgLageSoll.sName)
    rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, memFrgLageSoll.iAddr))
    rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, memFrgLageSoll.iContent))

    ' From here on, the cached fields hold the memory-map values, and the page's later lookups use
    ' them.
    m_iFrgmSoll = memFrgMSoll.iContent
    m_iFrgnSoll = memFrgNSoll.iContent
    m_iFrgLageIst = memFrgLageIst.iContent
    m_iFrgLageSoll = memFrgLageSoll.iContent
    m_iFrgSollwert = memFrgSollWert.iContent

    'MotorSollwert
    rFile.WriteLine("<tr><td colspan=3>")
    ' Each following section spans all three columns and uses the group box and label captions as
    ' text, so the report follows the page's language.
    rFile.WriteLine("<p>" + GB_FrgSollwert.Text + " :</p>")

    Dim sTextName As String
    Dim rDef As C_Dictionary.RegisterDefinition

    rDef = Dic.RegisterByAddress(m_iFrgSollwert, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.READ_POSSIBLE)
    sTextName = rDef.Name
    If (sTextName = "---") Then sTextName = Dic.Int2Hex(16, m_iFrgSollwert)

    rFile.WriteLine("<p>" & L_FrgSollwert.Text & " : " & sTextName & " </p>")

    rFile.WriteLine("<tr><td colspan=3>")
    rFile.WriteLine("<p>" + GB_Pos.Text + " :</p>")

    ' This value is copied from the label as it is currently displayed, not taken from the memory
    ' map.
    rFile.WriteLine("<p>" & L_LageSoll.Text & " : " & LB_LageSoll.Text & "</p>")

    rDef = Dic.RegisterByAddress(m_iFrgLageIst, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.READ_POSSIBLE)
    sTextName = rDef.Name
    If (sTextName = "---") Then sTextName = Dic.Int2Hex(16, m_iFrgLageIst)
    ' The handler is detached while the text is set, so that changing the combo cannot write an
    ' address back into the map. Only this combo is refreshed here.
    RemoveHandler CB_FrgLageIst.SelectedIndexChanged, AddressOf CB_All_SelectedIndexChanged
    CB_FrgLageIst.Text = sTextName
    AddHandler CB_FrgLageIst.SelectedIndexChanged, AddressOf CB_All_SelectedIndexChanged

    rFile.WriteLine("<p>" & L_FrgLageIst.Text & " : " & sTextName & " </p>")

    rFile.WriteLine("<tr><td colspan=3>")
    rFile.WriteLine("<p>" + GB_Speed.Text + " :</p>")

    rDef = Dic.RegisterByAddress(m_iFrgnSoll, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.READ_POSSIBLE)
    sTextName = rDef.Name
    If (sTextName = "---") Then sTextName = Dic.Int2Hex(16, m_iFrgnSoll)

    rFile.WriteLine("<p>" & L_FrgNsoll.Text & " : " & sTextName & " </p>")
    rFile.WriteLine("<p>" & L_ActualSpeed.Text & " : " & LB_ActualSpd.Text & "</p>")


    rFile.WriteLine("<tr><td colspan=3>")
    rFile.WriteLine("<p>" + GB_Current.Text + " :</p>")

    rDef = Dic.RegisterByAddress(m_iFrgmSoll, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.READ_POSSIBLE)
    sTextName = rDef.Name
    If (sTextName = "---") Then sTextName = Dic.Int2Hex(16, m_iFrgmSoll)

    rFile.WriteLine("<p>" & L_FrgMsoll.Text & " : " & sTextName & " </p>")

    rFile.WriteLine("<tr><td colspan=3>")
    rFile.WriteLine("<p>" + GB_PosDiff.Text + " :</p>")

    ' The same rule as in ParamUpdate: address 0 is reported as "---" without a dictionary lookup.
    If (m_iFrgLageSoll <> 0) Then
      rDef = Dic.RegisterByAddress(m_iFrgLageSoll, C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS, C_Dictionary.E_AccessType.READ_POSSIBLE)
      sTextName = rDef.Name
      If (sTextName = "---") Then sTextName = Dic.Int2Hex(16, m_iFrgLageSoll)
    Else
      sTextName = "---"
    End If

    rFile.WriteLine("<p>" & L_FrgLageSoll.Text & " : " & sTextName & " </p>")

    rFile.WriteLine("<p></p>")
    rFile.WriteLine("</table>")
    ' Always returns True. Write failures on the stream are not caught here.
    Return True

  End Function

End Class
