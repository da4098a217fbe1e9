Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports MI = ND30Cfg.C_NBMap.E_MainIndex
Imports AL = ND30Cfg.C_Dictionary.E_AccessLevel
Imports AT = ND30Cfg.C_Dictionary.E_AccessType

' The register dictionary as the pages, the register picker and the report use it, against the
' NBServer stand-in.
Public Class DictionaryTests
    Inherits DriveTest

    Private ReadOnly Mem As Byte() = Drive(Of Byte)("Mem")

    Private Sub SetWord(ByVal Addr As Integer, ByVal Value As Integer)
        Mem(Addr) = CByte(Value >> 8) : Mem(Addr + 1) = CByte(Value And &HFF)
    End Sub

    Private Shared Function Listed(ByVal d As DialogRegister) As List(Of String)
        Dim l As New List(Of String)
        For Each o As Object In d.LB_Register.Items
            l.Add(o.ToString())
        Next
        Return l
    End Function

    <Fact>
    Public Sub PickerFiltersByRangeAndKeyAndHandsOverTheChoice()
        ' Parameters is clicked last, so the key typed afterwards filters the parameter list and
        ' the accepted entry is the one "Rampe-" leaves.
        Dim Params, Variables, Hardware As List(Of String) : Params = Nothing : Variables = Nothing : Hardware = Nothing
        Dim Chosen As C_Dictionary.RegisterDefinition = Nothing
        Pick(Sub(d)
                 d.RB_Variable.PerformClick() : Variables = Listed(d)
                 d.RB_Hardware.PerformClick() : Hardware = Listed(d)
                 d.RB_Parameter.PerformClick() : Params = Listed(d)
                 d.TB_Auswahl.Text = "Rampe-"
             End Sub, Sub()
                          If Dic.DiaReg.ShowDialog("") = DialogResult.OK Then Chosen = Dic.DiaReg.Selection
                      End Sub)
        ' Parameters are &HFEA0..&HFF3F, variables &HFE00..&HFFFF, hardware all; protected ones
        ' stay hidden at user level 0.
        Assert.Contains("Rampe+", Params) : Assert.DoesNotContain("nist", Params)
        Assert.Contains("nist", Variables) : Assert.DoesNotContain("H8Version", Variables)
        Assert.Contains("H8Version", Hardware) : Assert.DoesNotContain("Dummy", Hardware)
        ' The register the key "Rampe-" leaves sits at the address the ramp test below presets as
        ' its pointer.
        Assert.Equal(&HFEFC, Chosen.Adress)
    End Sub

    <Fact>
    Public Sub MonitorShowsAndWritesThePickedRegister()
        ' &HFFFE read as a signed word is -2, the value the slot must show.
        SetWord(&HFE60, &HFFFE)
        ' The first page opened: no slot chosen yet, and nothing mapped before it.
        Registry.CurrentUser.DeleteSubKeyTree("Software\Evteza\ND30Cfg\ParamMonitor", False)
        Dim p As New ParamMonitor(Dic, Map, 1)
        Dim f As New Form()
        f.Controls.Add(p)
        f.Show()
        p.ParamActive()
        ' The slot's button and value box share the control name "1", so the type tells them
        ' apart.
        Dim Btn As Control = p.Controls.Find("1", False).First(Function(c) TypeOf c Is Button)
        Dim Value As Control = p.Controls.Find("1", False).First(Function(c) TypeOf c Is TextBox)
        Pick(Sub(d)
                 d.RB_Variable.PerformClick()
                 d.TB_Auswahl.Text = ""
                 d.TB_Auswahl.Text = "Sollwert"
             End Sub, Sub() CType(Btn, Button).PerformClick())
        ' Each Cycle tick updates the page from the last complete LOCAL exchange and then starts
        ' the next, so the value needs a full round trip.
        Until(Function() Value.Text = "-2", Cycle(p))
        Value.Text = "300"
        PressEnter(Value)
        ' 300 is &H012C, so the write lands as high byte 1 and low byte &H2C = 44.
        Until(Function() Mem(&HFE60) = 1 And Mem(&HFE61) = 44, Cycle(p))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub RamEditorShowsNameClassAndAccess()
        Dim p As New ParamMonitorRAMEditor(Dic, Map)
        p.ParamActive()
        p.TB_Address.Text = "FF86"
        PressEnter(p.TB_Address)
        Until(Function() p.LB_Name.Text = "PCR", Cycle(p))
        ' Level 2 reads as PRIVATE_OBJECTS, not its other name FACTORY.
        Assert.Equal({"PRIVATE_OBJECTS", "READ_ONLY"}, {p.LB_AccessLevel.Text, p.LB_AccessType.Text})
    End Sub

    <Fact>
    Public Sub RampsShowAndChangeTheirPointer()
        SetWord(&HFEA8, &HFEFC)
        Dim p As New ParamLimitationRamps(Dic, Map)
        p.ParamActive()
        Until(Function() p.CB_Rampe_plus.Text = "Rampe-", Cycle(p))
        p.CB_Rampe_plus.SelectedItem = "SchRampe"
        ' &HFEA9 is the low byte of the big-endian pointer, so this waits for the new register's
        ' address to reach the drive.
        Until(Function() Mem(&HFEA9) = &HFE, Cycle(p))
    End Sub

    <Fact>
    Public Sub ControlStructureShowsAndChangesItsPointers()
        SetWord(&HFEBE, &HFE60)
        SetWord(&HFEB8, &HFE46)
        Dim p As New ParamControlStructure(Dic, Map)
        p.ParamActive()
        Until(Function() p.CB_FrgSollwert.Text = "Sollwert" And p.CB_FrgNSoll.Text = "nSollLage", Cycle(p))
        p.CB_FrgSollwert.SelectedItem = "nist"
        ' Only the low byte is checked: the pointer moves from &HFE60 and must end in &H68 once
        ' "nist" is written.
        Until(Function() Mem(&HFEBF) = &H68, Cycle(p))
    End Sub

    <Fact>
    Public Sub RpdoItemsCarryTheirPointerRegisters()
        ' Byte columns are freed by the pointer address each item text names.
        Dim p As New ParamCANBusRPDO(Dic, Map)
        p.ParamActive()
        For i As Integer = 0 To 13
            ' Item i carries the address of LOCAL object i + 2, for the 14 items 0 to 13.
            Assert.Equal(Map.getAddr(MI.LOCAL, i + 2), CInt(p.LV_Pnt.Items(i).Tag))
        Next
    End Sub

    <Fact>
    Public Sub StatusBarTooltipsNameErrorAndWarning()
        SetWord(&HFE00, &H123)
        SetWord(&HFE10, &HE9A)
        Dim w As MainWindow = Start(Of MainWindow)()
        Until(Function() w.TT_Status.GetToolTip(w.SBP_Error) = "Error: Power stage / DC link")
        Assert.Equal("Warning: E9A", w.TT_Status.GetToolTip(w.SBP_Warning))
    End Sub

    <Fact>
    Public Sub EveryPageReportNamesTheRegistersItReads()
        Dim MemMap As New C_ND30MemoryMap(Dic, Map)
        Dim Bad As String = ""
        ' The ramp report reads the registers its pointers name: load the pointers first.
        SetWord(&HFEA8, &HFEFA) : SetWord(&HFEAA, &HFEFC) : SetWord(&HFEC4, &HFEFE)
        ' Puts the three pointers into PARAMETER objects 1 to 3 as words and waits for all
        ' replies, so the memory map gets the drive's values.
        Map.setMaxIndex(MI.PARAMETER, 3)
        Map.setObj(MI.PARAMETER, 1, &HFEA8, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(MI.PARAMETER, 2, &HFEAA, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(MI.PARAMETER, 3, &HFEC4, C_NBMap.E_ObjSize.ND_WORD)
        Map.send(MI.PARAMETER, -1, -1)
        Until(Function() Map.isValid(MI.PARAMETER))
        MemMap.CopyNBMapParamToMemoryMap()
        For Each t As Type In GetType(C_ParamPage).Assembly.GetTypes()
            Dim c As ConstructorInfo = t.GetConstructor({GetType(C_Dictionary).MakeByRefType(), GetType(C_NBMap).MakeByRefType()})
            If Not t.IsSubclassOf(GetType(C_ParamPage)) Or c Is Nothing Or t Is GetType(ParamEDCommands) Then Continue For
            Dim s As New MemoryStream()
            Dim w As New StreamWriter(s)
            CType(c.Invoke({Dic, Map}), C_ParamPage).FormatHTML(w, MemMap)
            w.Flush()
            Dim Html As String = Text.Encoding.UTF8.GetString(s.ToArray())
            ' "---" is what lookups return for an address with no fitting register, so a cell
            ' starting with it marks a register the page names but cannot resolve.
            If Html.Contains("<td>---") Then Bad &= t.Name & " "
        Next
        Assert.Equal("", Bad)
    End Sub

    <Fact>
    Public Sub AddressLookupFiltersByAccessAndKey()
        ' &HFE2C holds a read/write word and a read-only byte; the first entry answers ALL.
        Assert.Equal("TrcOffset", Dic.RegisterByAddress(&HFE2C, AL.REG_PUBLIC).Name)
        Assert.Equal("AkStatus", Dic.RegisterByAddress(&HFE2C, AL.REG_PUBLIC, AT.READ_ONLY).Name)
        Assert.Equal("TrcOffset", Dic.RegisterByAddress(&HFE2C, AL.REG_PUBLIC, AT.READ_WRITE).Name)
        Assert.Equal("---", Dic.RegisterByAddress(&HFE2C, AL.REG_PUBLIC, AT.WRITE_ONLY).Name)
        ' READ_WRITE satisfies both possible-filters, WRITE_ONLY only the write one.
        Assert.Equal("TrcOffset", Dic.RegisterByAddress(&HFE2C, AL.REG_PUBLIC, AT.WRITE_POSSIBLE).Name)
        Assert.Equal("TrcOffset", Dic.RegisterByAddress(&HFE2C, AL.REG_PUBLIC, AT.READ_POSSIBLE).Name)
        Assert.Equal("AutResponse", Dic.RegisterByAddress(&HFF57, AL.REG_PUBLIC, AT.WRITE_POSSIBLE).Name)
        ' AutResponse is write-only, so it fails the read filter and nothing else at &HFF57 fits.
        Assert.Equal("---", Dic.RegisterByAddress(&HFF57, AL.REG_PUBLIC, AT.READ_POSSIBLE).Name)
        ' A register above the caller's key is not found.
        Assert.Equal("---", Dic.RegisterByAddress(&HFE8C, AL.REG_PUBLIC).Name)
        Assert.Equal("RSTD", Dic.RegisterByAddress(&HFE8C, AL.REG_PROTECTED).Name)
        Assert.Equal("---", Dic.RegisterByAddress(&HFF86, AL.REG_PROTECTED, AT.READ_POSSIBLE).Name)
        Assert.Equal("PCR", Dic.RegisterByAddress(&HFF86, AL.PRIVATE_OBJECTS, AT.READ_POSSIBLE).Name)
    End Sub
End Class
