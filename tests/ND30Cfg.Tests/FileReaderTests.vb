Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports MI = ND30Cfg.C_NBMap.E_MainIndex

' The HEX, NA3, SAT and NT3 jobs of the software and test pages against the NBServer stand-in,
' each page ticked as MainWindow.MainTimer_Tick does it and driven through its own buttons.
Public Class FileReaderTests
    Inherits DriveTest

    ''' <summary>
    ''' Handed to each page's constructor; this class never starts it.
    ''' </summary>
    Private ReadOnly Tick As New Timer() With {.Interval = 100}
    Private ReadOnly Host As New Form()
    ''' <summary>
    ''' A fresh folder per test, deleted with all its files in Dispose.
    ''' </summary>
    Private ReadOnly Dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    ''' <summary>
    ''' Maps "Key|Name" to the value before the first SetReg, or Nothing where there was none.
    ''' </summary>
    Private ReadOnly OldValues As New Dictionary(Of String, Object)

    Public Sub New()
        Host.Show()
    End Sub

    Public Overrides Sub Dispose()
        Host.Close()
        MyBase.Dispose()
        Directory.Delete(Dir, True)
        For Each v As KeyValuePair(Of String, Object) In OldValues
            Dim k As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg\" & v.Key.Split("|"c)(0))
            ' Nothing means the value did not exist before, so it is deleted rather than set.
            If v.Value Is Nothing Then k.DeleteValue(v.Key.Split("|"c)(1), False) Else k.SetValue(v.Key.Split("|"c)(1), v.Value)
            k.Close()
        Next
    End Sub

    ' What an installation (or an earlier session) leaves in HKCU\Software\Evteza\ND30Cfg\Key.
    Private Sub SetReg(ByVal Key As String, ByVal Name As String, ByVal Value As Object)
        Dim k As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg\" & Key)
        ' Only the first change per name is recorded, so a second SetReg cannot replace the
        ' original with the test's own value.
        If Not OldValues.ContainsKey(Key & "|" & Name) Then OldValues.Add(Key & "|" & Name, k.GetValue(Name))
        k.SetValue(Name, Value)
        k.Close()
    End Sub

    Private Function Ext(ByVal Name As String) As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SoftwareExtension", Name)
    End Function

    Private Function Msg(ByVal Res As String, ByVal Key As String) As String
        Msg = New Resources.ResourceManager("ND30Cfg." & Res, GetType(C_ParamPage).Assembly).GetString(Key)
        ' An empty message would let Expect's first wait pass at once, so a missing resource fails
        ' here instead.
        Assert.False(String.IsNullOrEmpty(Msg), Key)
    End Function

    ' Shows the page and ticks until its LOCAL objects have been read.
    Private Function Open(Of P As C_ParamPage)(ByVal Page As P) As P
        Host.Controls.Add(Page)
        Page.ParamActive()
        Run(Page, Function() Map.isValid(MI.LOCAL))
        Return Page
    End Function

    ' Timer ticks of MainWindow for the page (ParamUpdate, then LOCAL sent) until Done, at most 60 s.
    Private Sub Run(ByVal Page As C_ParamPage, ByVal Done As Func(Of Boolean))
        Dim t As Date = Now
        Do Until Done() Or (Now - t).TotalSeconds > 60
            Page.ParamUpdate()
            ' Unlike Cycle, LOCAL is sent on every pass without waiting for the previous replies.
            Map.send(MI.LOCAL)
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.True(Done())
    End Sub

    ' Ticks until the label shows Text, then until the page clears it at the end of the action.
    Private Sub Expect(ByVal Page As C_ParamPage, ByVal Label As Label, ByVal Text As String)
        Run(Page, Function() Label.Text = Text)
        ' Waiting for the clear as well makes sure the action has finished before the next button
        ' is pressed.
        Run(Page, Function() Label.Text = "")
    End Sub

    <Fact>
    Public Sub CustomerProgramIsDownloadedVerifiedAndDeleted()
        SetReg("ExtraProgramm", "Location", Ext("SPSPOS.HEX"))
        ' Block 5 starts at word 5 × 2048 = 10240, where the asserts below look.
        SetReg("ExtraProgramm", "Block", 5)
        Dim p As ParamSoftwareCustomerProgram = Open(New ParamSoftwareCustomerProgram(Dic, Map, Tick))
        Run(p, Function() p.BN_Load.Enabled)
        p.BN_Load.PerformClick()
        Expect(p, p.L_MyMessage, Msg("ParamDownLoadPgrMsg", "LD_Success"))
        ' SPSPOS.HEX holds "SPSPOS" at &HD000: words 0..2 of block 5.
        Assert.Equal(New Integer() {&H5350, &H5350, &H4F53}, Drive(Of Integer)("XRam").Skip(5 * 2048).Take(3))
        p.BN_Verify.PerformClick()
        Expect(p, p.L_MyMessage, Msg("ParamDownLoadPgrMsg", "VER_Success"))
        p.BN_Delete.PerformClick()
        Expect(p, p.L_MyMessage, Msg("ParamDownLoadPgrMsg", "DEL_Success"))
        ' After Delete all 2048 words of the block hold one fill value, so the next Verify must
        ' fail.
        Assert.All(Drive(Of Integer)("XRam").Skip(5 * 2048).Take(2048), Sub(w) Assert.Equal(&H5BE4, w))
        p.BN_Verify.PerformClick()
        Expect(p, p.L_MyMessage, Msg("ParamDownLoadPgrMsg", "VER_Failed"))
    End Sub

    <Fact>
    Public Sub FlowControlIsInstalledVerifiedAndActivated()
        SetReg("Ablaufsteuerung", "Location", Ext("SPSPOS.HEX"))
        Dim p As ParamSoftwareFlowControlInstallation = Open(New ParamSoftwareFlowControlInstallation(Dic, Map, Tick))
        p.BN_Install.PerformClick()
        Expect(p, p.LB_InstalMsg, Msg("ParamAblaufsteuerungMsg", "LD_Success"))
        ' With no Block setting, the flow control lands in block 4, from word 4 × 2048 = 8192.
        Assert.Equal(New Integer() {&H5350, &H5350, &H4F53}, Drive(Of Integer)("XRam").Skip(4 * 2048).Take(3))
        ' Cancel during the invalid-file message leaves the next Verify free to run.
        Dim Loc As Reflection.FieldInfo = p.GetType().GetField("m_sLoc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' A file that does not exist; Verify then stops on the invalid-file message with Cancel
        ' enabled.
        Loc.SetValue(p, Path.Combine(Dir, "NONE.HEX"))
        p.BN_Verify.PerformClick()
        Run(p, Function() p.BN_Cancel.Enabled)
        p.BN_Cancel.PerformClick()
        ' Back to the real file, so only the earlier Cancel could keep this Verify from
        ' succeeding.
        Loc.SetValue(p, Ext("SPSPOS.HEX"))
        p.BN_Verify.PerformClick()
        Expect(p, p.LB_InstalMsg, Msg("ParamAblaufsteuerungMsg", "VER_Success"))
        Click(p.CB_Activate)
        Run(p, Function() p.CB_Activate.CheckState = CheckState.Checked)
        ' Switched off, the read pointer (&HFEA2) goes back to the no-operation routine 490.
        Click(p.CB_Activate)
        ' The pointer is read big-endian: high byte × 256 + low byte.
        Run(p, Function() Drive(Of Byte)("Mem")(&HFEA2) * 256 + Drive(Of Byte)("Mem")(&HFEA3) = 490)
    End Sub

    <Fact>
    Public Sub FlowControlLoadsSatAndNa3AndSavesNa3()
        ' Records, GPIN and gear factor: 4226 words, here word i = 37 * i.
        Dim Words() As Integer = Enumerable.Range(1, 4226).Select(Function(i) 37 * i And &HFFFF).ToArray()
        ' Written as big-endian byte pairs, 8452 bytes in all.
        File.WriteAllBytes(Path.Combine(Dir, "A.SAT"), Words.SelectMany(Function(w) {CByte(w >> 8), CByte(w And 255)}).ToArray())
        Dim p As ParamSoftwareFlowControlInstallation = Open(New ParamSoftwareFlowControlInstallation(Dic, Map, Tick))
        ' H8 version 0: records from word 14336, GPIN from 8248, gear factor at 39 and 40.
        Dim Sent As Func(Of Integer()) = Function() Drive(Of Integer)("XRam").Skip(14336).Take(4096) _
            .Concat(Drive(Of Integer)("XRam").Skip(8248).Take(128)).Concat(Drive(Of Integer)("XRam").Skip(39).Take(2)).ToArray()
        Dim Load As Action(Of String) = Sub(f)
                                            p.OpenFileDialog.FileName = Path.Combine(Dir, f)
                                            AcceptDialog()
                                            p.BN_Load.PerformClick()
                                            Expect(p, p.LB_InstalMsg, Msg("ParamAblaufsteuerungMsg", "AblaufLD_Success"))
                                            Assert.Equal(Words, Sent())
                                        End Sub
        ' The file is written once: moved away when the message shows, it is not written again.
        Dim Save As Action(Of String) = Sub(f)
                                            p.SaveFileDialog.FileName = Path.Combine(Dir, f)
                                            AcceptDialog()
                                            p.BN_Save.PerformClick()
                                            Run(p, Function() p.LB_InstalMsg.Text = Msg("ParamAblaufsteuerungMsg", "AblaufSv_Success"))
                                            ' The file is taken away while the message is still
                                            ' up; a second write before the clear would make it
                                            ' reappear.
                                            File.Move(Path.Combine(Dir, f), Path.Combine(Dir, f & ".1"))
                                            Run(p, Function() p.LB_InstalMsg.Text = "")
                                            Assert.False(File.Exists(Path.Combine(Dir, f)))
                                            File.Move(Path.Combine(Dir, f & ".1"), Path.Combine(Dir, f))
                                        End Sub
        Load("A.SAT")
        Save("A.NA3")
        ' All of XRAM is emptied, so the NA3 load alone must bring back every word.
        Array.Clear(Drive(Of Integer)("XRam"), 0, 65536)
        Load("A.NA3")
        Save("B.NA3")
        ' The save after loading the NA3 must match, line for line, the save made after the SAT
        ' load.
        Assert.Equal(File.ReadAllLines(Path.Combine(Dir, "A.NA3")), File.ReadAllLines(Path.Combine(Dir, "B.NA3")))
    End Sub

    <Fact>
    Public Sub LimitSpeedIsInstalledAndSavedAsHex()
        SetReg("ReducedVoltage", "Location", Ext("LIMITSPD.HEX"))
        ' IKpIKi (&HFEF8), which the install writes into the extension's words 8208 and 8209.
        Drive(Of Byte)("Mem")(&HFEF8) = &H12
        Drive(Of Byte)("Mem")(&HFEF9) = &H34
        Dim p As ParamSoftwareLimitSpeedGeneral = Open(New ParamSoftwareLimitSpeedGeneral(Dic, Map, Tick))
        p.BN_Install.PerformClick()
        Expect(p, p.LB_InstalMsg, Msg("ParamReducedVoltageMsg", "LD_Success"))
        Run(p, Function() p.BN_Save.Enabled)
        p.SaveFileDialog.FileName = Path.Combine(Dir, "SAVED.HEX")
        AcceptDialog()
        p.BN_Save.PerformClick()
        Expect(p, p.LB_InstalMsg, Msg("ParamReducedVoltageMsg", "SAV_Success"))
        ' The record trace: 8 bytes at &HD020, 16 words past &HD000, i.e. word 8192 + 16 = 8208,
        ' holding &H1234 twice and zeros. The bytes sum to 8 + 208 + 32 + 0 + 18 + 52 + 18 + 52 =
        ' 388 = &H184, and &H100 − &H84 gives the checksum &H7C.
        Assert.Equal({File.ReadAllLines(Ext("LIMITSPD.HEX"))(0), ":08D0200012341234000000007C", ":00000001FF"}, File.ReadAllLines(Path.Combine(Dir, "SAVED.HEX")))
        ' Words whose record bytes sum to 256: checksum 00.
        Drive(Of Integer)("XRam")(8208) = &H202
        Drive(Of Integer)("XRam")(8209) = &H202
        p.SaveFileDialog.FileName = Path.Combine(Dir, "SAVED2.HEX")
        AcceptDialog()
        p.BN_Save.PerformClick()
        Expect(p, p.LB_InstalMsg, Msg("ParamReducedVoltageMsg", "SAV_Success"))
        ' 8 + 208 + 32 + 0 + 2 × 4 = 256, whose low byte is 0.
        Assert.Equal(":08D02000020202020000000000", File.ReadAllLines(Path.Combine(Dir, "SAVED2.HEX"))(1))
    End Sub

    <Fact>
    Public Sub LimitSpeedSaveOfAnotherVersionWarnsOnceAndLeavesNoFile()
        ' The drive holds the extension's ID words with version 2.0 (word 8202), LIMITSPD.HEX 1.0.
        SetReg("ReducedVoltage", "Location", Ext("LIMITSPD.HEX"))
        ' Five words from 8198; the fifth, word 8202, is the version word &H200.
        Array.Copy(New Integer() {&H4C49, &H4D49, &H5453, &H5044, &H200}, 0, Drive(Of Integer)("XRam"), 8198, 5)
        Dim p As ParamSoftwareLimitSpeedGeneral = Open(New ParamSoftwareLimitSpeedGeneral(Dic, Map, Tick))
        Run(p, Function() p.BN_Save.Enabled)
        ' Every message box that shows is answered.
        Dim Boxes As New List(Of Form)
        ' Mono shows message boxes as forms of this type name; each one is closed and counted.
        Dim t As Timer = Dismissing(Function(f) f.GetType().Name = "MessageBoxForm", Sub(f) f.Close(), Boxes)
        p.SaveFileDialog.FileName = Path.Combine(Dir, "OTHER.HEX")
        AcceptDialog()
        p.BN_Save.PerformClick()
        Expect(p, p.LB_InstalMsg, Msg("ParamReducedVoltageMsg", "SAV_Failed"))
        t.Stop()
        Assert.Equal(1, Boxes.Count)
        Assert.False(File.Exists(Path.Combine(Dir, "OTHER.HEX")))
    End Sub

    <Fact>
    Public Sub HexFilesWithoutIdWordsAreRefused()
        ' A valid HEX file that holds neither the Limit speed nor the ENDAT ID words.
        File.WriteAllLines(Path.Combine(Dir, "NOID.HEX"), {":02D002001234E6", ":00000001FF"})
        SetReg("ReducedVoltage", "Location", Path.Combine(Dir, "NOID.HEX"))
        Dim l As ParamSoftwareLimitSpeedGeneral = Open(New ParamSoftwareLimitSpeedGeneral(Dic, Map, Tick))
        l.BN_Install.PerformClick()
        Expect(l, l.LB_InstalMsg, Msg("ParamReducedVoltageMsg", "DataInValid"))
        l.ParamDeactive()
        Host.Controls.Remove(l)
        Dim e As New ParamSoftwareEndatInstall(Dic, Map, Tick)
        ' The ENDAT page takes its file from this private field, set by reflection.
        GetType(ParamSoftwareEndatInstall).GetField("m_sLoc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(e, Path.Combine(Dir, "NOID.HEX"))
        Open(e).BN_Install.PerformClick()
        Expect(e, e.LB_InstalMsg, Msg("ParamEndat21Msg", "DataInValid"))
    End Sub

    <Fact>
    Public Sub EndatIsInstalledAndActivated()
        Dim p As ParamSoftwareEndatInstall = Open(New ParamSoftwareEndatInstall(Dic, Map, Tick))
        p.BN_Install.PerformClick()
        Expect(p, p.LB_InstalMsg, Msg("ParamEndat21Msg", "LD_Success"))
        ' The ID words are in RAM: the version word &H0101 shows, and the extension can be activated.
        Run(p, Function() p.LB_EndatSwVersion.Text = "1.1")
        Click(p.CB_Activate)
        Run(p, Function() p.CB_Activate.CheckState = CheckState.Checked)
    End Sub

    <Fact>
    Public Sub InterpolationTableIsDownloadedAndVerified()
        ' The page works only with the Evteza bit (&HC0EF bit 7) and H8 version 50 or later (272).
        Drive(Of Byte)("Mem")(&HC0EF) = &H80
        Drive(Of Byte)("Mem")(272) = 50
        ' Row addresses are hex word addresses: 4000..4007 takes eight values and 4008..4009 takes
        ' two, ten in all.
        File.WriteAllLines(Path.Combine(Dir, "T.NT3"), {"#Tabelleninterpolation", "[1000] *Tabelle", _
            "[1001] -4000..4007:  0001 0002 0003 0004 0005 0006 0007 0008", "[1002] -4008..4009:  1234 ABCD"})
        SetReg("InterpolationTable", "Location", Path.Combine(Dir, "T.NT3"))
        Dim p As ParamTestTableInterpolation = Open(New ParamTestTableInterpolation(Dic, Map, Tick))
        Run(p, Function() p.Enabled)
        p.BN_Download.PerformClick()
        Expect(p, p.LB_Messages, Msg("ParamTabellenInterpolationMsg", "DownLoadOk"))
        ' The ten values land in row order from word &H4000 on.
        Assert.Equal(New Integer() {1, 2, 3, 4, 5, 6, 7, 8, &H1234, &HABCD}, Drive(Of Integer)("XRam").Skip(&H4000).Take(10))
        p.BN_Verify.PerformClick()
        Expect(p, p.LB_Messages, Msg("ParamTabellenInterpolationMsg", "VerifyOk"))
    End Sub

    <Fact>
    Public Sub HexRecordsMapToBlockWordsAndBadOnesAreNotWritten()
        ' Block 5 (word 10240): &HD002 is word 1; &H0000 lies past &HFFFF, word &H1800.
        Dim Good() As String = {":02D002001234E6", ":02000000567830", ":00000001FF"}
        SetReg("ExtraProgramm", "Location", Path.Combine(Dir, "X.HEX"))
        SetReg("ExtraProgramm", "Block", 5)
        Dim p As ParamSoftwareCustomerProgram = Open(New ParamSoftwareCustomerProgram(Dic, Map, Tick))
        ' A checksum one off, then no end record: reported, nothing written.
        For Each Lines As String() In New String()() {New String() {Good(0), ":02000000567831", Good(2)}, New String() {Good(0), Good(1)}, Good}
            File.WriteAllLines(Path.Combine(Dir, "X.HEX"), Lines)
            p.BN_Load.PerformClick()
            If Lines Is Good Then
                Expect(p, p.L_MyMessage, Msg("ParamDownLoadPgrMsg", "LD_Success"))
            Else
                Expect(p, p.L_MyMessage, Msg("ParamDownLoadPgrMsg", "DataInValid"))
            End If
            ' Word 10241 stays 0 after each bad file: even its valid first record is not written.
            Assert.Equal(If(Lines Is Good, &H1234, 0), Drive(Of Integer)("XRam")(10240 + 1))
        Next
        Assert.Equal(&H5678, Drive(Of Integer)("XRam")(10240 + &H1800))
    End Sub

    <Fact>
    Public Sub MalformedNa3AndNt3RowsAreReportedNotWritten()
        ' A whole NA3 file with one value that is no hex word: nothing is sent.
        Dim Rows As New List(Of String)
        ' 256 rows of 16 words (4096), 8 rows of 16 (128) and one of 2: the same 4226-word layout
        ' as the SAT test.
        For Each r As Integer In Enumerable.Range(1001, 256).Concat(Enumerable.Range(2001, 8)).Concat({3001})
            Rows.Add("[" & r & "] -0000...0000:  " & String.Join(" ", Enumerable.Repeat("0001", If(r = 3001, 2, 16))))
        Next
        File.WriteAllLines(Path.Combine(Dir, "GOOD.NA3"), Rows)
        ' The sixth row gets one value with a non-hex digit.
        Rows(5) = Rows(5).Replace(" 0001 0001", " 0001 00G1")
        File.WriteAllLines(Path.Combine(Dir, "BAD.NA3"), Rows)
        Dim p As ParamSoftwareFlowControlInstallation = Open(New ParamSoftwareFlowControlInstallation(Dic, Map, Tick))
        For Each f As String In {"BAD.NA3", "GOOD.NA3"}
            p.OpenFileDialog.FileName = Path.Combine(Dir, f)
            AcceptDialog()
            p.BN_Load.PerformClick()
            Dim t0 As Date = Now
            ' A bad file shows no success message to wait for, so the page is ticked for one
            ' second instead.
            If f = "GOOD.NA3" Then Expect(p, p.LB_InstalMsg, Msg("ParamAblaufsteuerungMsg", "AblaufLD_Success")) Else Run(p, Function() Now > t0.AddSeconds(1))
            ' Word 14336 takes the first record word, 0001 only from the good file.
            Assert.Equal(If(f = "GOOD.NA3", 1, 0), Drive(Of Integer)("XRam")(14336))
        Next

        ' An NT3 row with fewer values than its address range: the table is called bad.
        Drive(Of Byte)("Mem")(&HC0EF) = &H80
        Drive(Of Byte)("Mem")(272) = 50
        ' The range 6000..6003 takes four values, but only three are given.
        File.WriteAllLines(Path.Combine(Dir, "T.NT3"), {"[1001] -6000..6003:  0001 0002 0003"})
        SetReg("InterpolationTable", "Location", Path.Combine(Dir, "T.NT3"))
        p.ParamDeactive()
        Host.Controls.Remove(p)
        Dim t As ParamTestTableInterpolation = Open(New ParamTestTableInterpolation(Dic, Map, Tick))
        Run(t, Function() t.Enabled)
        t.BN_Download.PerformClick()
        Expect(t, t.LB_Messages, Msg("ParamTabellenInterpolationMsg", "BadTable"))
        ' Not even the three given values are written.
        Assert.Equal(0, Drive(Of Integer)("XRam")(&H6000))
    End Sub
End Class
