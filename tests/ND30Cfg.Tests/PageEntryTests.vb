Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports MI = ND30Cfg.C_NBMap.E_MainIndex

' Single pages against the NBServer stand-in: what the user types or picks reaches the drive, and
' what the drive holds shows.
Public Class PageEntryTests
    Inherits DriveTest

    Private ReadOnly Mem As Byte() = Drive(Of Byte)("Mem")

    ' Text typed into Box and taken over with Enter, then one exchange of the page's objects.
    Private Sub Type(ByVal Box As TextBox, ByVal Text As String)
        Box.Text = Text
        PressEnter(Box)
        Exchange(MI.LOCAL)
    End Sub

    <Fact>
    Public Sub MistypedHexEntriesLeaveTheDriveAlone()
        ' Monitor / XRAM, slot 1 at word &H100: a bad address keeps the slot, a bad value writes nothing.
        Dim x As New ParamMonitorXRam(Dic, Map)
        x.ParamActive()
        Type(x.TB_Addr1, "100")
        Type(x.TB_Value1, "xyz")
        Type(x.TB_Addr1, "xyz")
        Assert.Equal(0, Drive(Of Integer)("XRam")(&H100))
        Type(x.TB_Value1, "1234")
        Assert.Equal(&H1234, Drive(Of Integer)("XRam")(&H100))

        ' Monitor / RAM editor, 8 bit at &HFE60.
        Registry.CurrentUser.DeleteSubKeyTree("Software\Evteza\ND30Cfg\AddressMonitor", False)
        Dim r As New ParamMonitorRAMEditor(Dic, Map)
        r.ParamActive()
        Type(r.TB_Address, "FE60")
        Type(r.TB_Value, "xyz")
        Assert.Equal(0, Mem(&HFE60))
        Type(r.TB_Value, "AB")
        Assert.Equal(&HAB, Mem(&HFE60))

        ' CAN bus / PDO, master ID: 325h puts ID bits 10..3 into cANMaster (&HFF39).
        Dim c As New ParamCANBusPDO(Dic, Map)
        c.ParamActive()
        Type(c.TB_MasterID, "xyz")
        Assert.Equal(0, Mem(&HFF39))
        Type(c.TB_MasterID, "325")
        Assert.Equal(&H64, Mem(&HFF39))
    End Sub

    <Fact>
    Public Sub LimitSwitchReportOfASavedMapLeavesTheClicksOnTheDrivesByte()
        ' General / Limit switches: a report of "locks" (&HFF3D = 3) made while the drive holds
        ' &H41 ("brakes" and bit 6); a click on "brakes" then keeps the drive's bit 6.
        Mem(&HFF3D) = 3
        Map.setMaxIndex(MI.PARAMETER, 1)
        Map.setObj(MI.PARAMETER, 1, &HFF3D, C_NBMap.E_ObjSize.ND_BYTE)
        Exchange(MI.PARAMETER)
        Dim MemMap As New C_ND30MemoryMap(Dic, Map)
        MemMap.CopyNBMapParamToMemoryMap()
        Mem(&HFF3D) = &H41
        Dim l As New ParamGeneralLimitSwitches(Dic, Map)
        l.ParamActive()
        Exchange(MI.LOCAL)
        l.ParamUpdate()
        l.FormatHTML(New IO.StreamWriter(New IO.MemoryStream()), MemMap)
        Click(l.RB_Endschalter_bremst)
        Exchange(MI.LOCAL)
        Assert.Equal(&H41, Mem(&HFF3D))
    End Sub

    <Fact>
    Public Sub SlidersTakeDriveValuesAtTheirRangeEnds()
        ' IO / Encoder output with 0 pulses (below its slider) shows "???"; IO / Analog input 2,
        ' switched on (&H1EC in Frg512us), with factor byte 128 shows -127, the slider's end.
        Mem(&HFF22) = 128
        Mem(&HFEAE) = &H1 : Mem(&HFEAF) = &HEC
        Dim e As New ParamIOEncoderOutput(Dic, Map)
        e.ParamActive()
        Exchange(MI.LOCAL)
        e.ParamUpdate()
        Assert.Equal("???", e.LB_Enc_Puls.Text)
        Dim a As New ParamIOAnalogInput2(Dic, Map, New Timer())
        a.ParamActive()
        Exchange(MI.LOCAL)
        a.ParamUpdate()
        Assert.Equal(-127, a.TB_An2_Skalierung.Value)
    End Sub

    ' The user opens the list of a TPDO byte.
    Private Shared Sub OpenList(ByVal c As ComboBox)
        GetType(ComboBox).GetMethod("OnDropDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ' The register at Address dragged from the list onto a TPDO byte.
    Private Shared Sub DropRegister(ByVal l As Label, ByVal Address As Integer)
        GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(l, _
            {New DragEventArgs(New DataObject(DataFormats.Text, Address.ToString()), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)})
    End Sub

    ' Five exchanges, each followed by an update of the page.
    Private Sub Settle(ByVal p As C_ParamPage)
        For i As Integer = 1 To 5
            Exchange(MI.LOCAL)
            p.ParamUpdate()
        Next
    End Sub

    <Fact>
    Public Sub TpdoByteMovesOnlyByTheUsersMsbLsbChoice()
        ' One byte sent (&HFF11 = 6) from page FF (&HFF08 bit 0): FrgLageIst, 16 bit at &HFF28.
        Mem(&HFF11) = 6 : Mem(&HFF08) = 1 : Mem(&HFF09) = &H28
        Dim p As New ParamCANBusTPDO(Dic, Map)
        p.ParamActive()
        Until(Function() p.CB_HighLow0.Text = "MSB", Cycle(p))
        ' The user opens the list and picks LSB: the byte moves to &HFF29.
        OpenList(p.CB_HighLow0)
        p.CB_HighLow0.SelectedItem = "LSB"
        Until(Function() Mem(&HFF09) = &H29, Cycle(p))
        ' AnOut1 (&HFF24) dragged onto the byte: shown as MSB, and it stays there.
        DropRegister(p.LB_Byte0, &HFF24)
        Until(Function() p.CB_HighLow0.Text = "MSB", Cycle(p))
        Settle(p)
        Assert.Equal(&H24, Mem(&HFF09))
        ' The user opens the list and closes it without a pick; FrgLageIst's low byte (&HFF29),
        ' dragged onto the byte, shows as LSB and stays there.
        OpenList(p.CB_HighLow0)
        DropRegister(p.LB_Byte0, &HFF29)
        Settle(p)
        Assert.Equal("LSB", p.CB_HighLow0.Text)
        Assert.Equal(&H29, Mem(&HFF09))
    End Sub

    <Fact>
    Public Sub ClicksWriteTheChosenBitsOnly()
        ' IO / Analog input 2, on in Frg512us and Frg102us (&H1EC): unchecked, both become &H1EA.
        Mem(&HFEAE) = &H1 : Mem(&HFEAF) = &HEC : Mem(&HFECE) = &H1 : Mem(&HFECF) = &HEC
        Dim a As New ParamIOAnalogInput2(Dic, Map, New Timer())
        a.ParamActive()
        Exchange(MI.LOCAL)
        a.ParamUpdate()
        Click(a.CB_AnEingangAktiv)
        Exchange(MI.LOCAL)
        Assert.Equal({&HEA, &HEA}, {Mem(&HFEAF), Mem(&HFECF)})

        ' Motor / Feedback (&HFF05 = 0, Init IO &HFF00 = &H40): both directions negative, then the
        ' first sine encoder, clicked before the next update: &H67, and Init IO bits 100.
        Mem(&HFF00) = &H40
        Dim f As New ParamMotorFeedback(Dic, Map)
        f.ParamActive()
        Exchange(MI.LOCAL)
        f.ParamUpdate()
        Click(f.RB_DEM_N)
        Click(f.RB_DZM_N)
        Click(f.RB_SinusEncoder_1)
        Exchange(MI.LOCAL)
        Assert.Equal({&H67, &H44}, {Mem(&HFF05), Mem(&HFF00)})
    End Sub

    <Fact>
    Public Sub GpinLabelEditTakesNumbersOnly()
        ' Software / Flow control GPIN, group 0: row 0 is the high byte of word 8248. A cancelled
        ' edit and "abc" leave it, 7 replaces it.
        Dim XRam As Integer() = Drive(Of Integer)("XRam")
        XRam(8248) = &H1234
        Dim g As New ParamSoftwareFlowControlGPIN(Dic, Map)
        g.NUD_Group.Value = 0
        g.ParamActive()
        Exchange(MI.LOCAL)
        For Each Label As String In {Nothing, "abc", "7"}
            Assert.Equal(&H1234, XRam(8248))
            GetType(ListView).GetMethod("OnAfterLabelEdit", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g.LV_GPIN, {New LabelEditEventArgs(0, Label)})
            Exchange(MI.LOCAL)
        Next
        Assert.Equal(&H734, XRam(8248))
    End Sub
End Class
