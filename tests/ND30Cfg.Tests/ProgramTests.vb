Imports System.IO
Imports System.Windows.Forms
Imports MI = ND30Cfg.C_NBMap.E_MainIndex

' Jobs of MainWindow, the error history and the parameter file dialog against the NBServer
' stand-in.
Public Class ProgramTests
    Inherits DriveTest

    <Fact>
    Public Sub ErrorHistoryListsTheDrivesEntriesNewestFirst()
        ' Entry i lies at two XWORDs from &H1F80 + 2 * (i - 1): hour, then code. The hour of entry
        ' 64 holds the ring position 4 * 2, so entry 2 is the newest.
        Dim XRam As Integer() = Drive(Of Integer)("XRam")
        XRam(&H1F80 + 2) = 77 : XRam(&H1F80 + 3) = &H1234
        XRam(&H1F80 + 126) = &H800
        Dim p As New ParamMonitorErrorHistory(Dic, Map, New Timer())
        p.ParamActive()
        Until(Function() p.LV_History.Items.Count = 63, Sub() p.ParamUpdate())
        Dim Row As ListViewItem = p.LV_History.Items(0)
        Assert.Equal({"1", "77", "E234"}, {Row.SubItems(0).Text, Row.SubItems(1).Text, Row.SubItems(2).Text})
    End Sub

    <Fact>
    Public Sub SavedDatAndHtmlCarryTheDrivesValues()
        Dim Mem As Byte() = Drive(Of Byte)("Mem")
        Mem(&HC0EE) = &H2A   ' NodeID
        Mem(&HFF2A) = &H5A   ' operating mode, as ParamMotorFeedback maps it
        Mem(&HFF05) = &H3    ' feedback
        Dim d As New DialogFileTransfer(Dic, Map, New Timer(), New C_ParamPage() {New ParamLogo(Dic, Map), New ParamMotorFeedback(Dic, Map)})
        Dim Dir As String = Path.GetTempPath()
        GetType(DialogFileTransfer).GetField("sFPath", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(d, Dir)
        d.SelectLoadSave(False)
        d.Show()
        For Each f As String In {"ND30TEST.dat", "nd30test.html"}
            ' As FileSelect leaves it after the save dialog
            File.Delete(Dir & f)
            d.LPath.Text = f
            d.BStore.Enabled = True
            d.BStore.PerformClick()
            Until(Function() File.Exists(Dir & f) And Map.getMaxIndex(MI.PARAMETER) = -1)
        Next
        d.Dispose()
        Assert.Contains("[4003] -C0EE..C0EE:  2A ; NodeID", File.ReadAllLines(Dir & "ND30TEST.dat"))
        Dim Html As String = File.ReadAllText(Dir & "nd30test.html").Replace(vbCr, "")
        Assert.Contains("<td>0xFF2A" & vbLf & "<td>B'01011010", Html)
        Assert.Contains("<td>0xFF05" & vbLf & "<td>B'00000011", Html)
    End Sub

    <Fact>
    Public Sub MainWindowTicksWithAHotDriveAndCopiesThePageReport()
        Dim Mem As Byte() = Drive(Of Byte)("Mem")
        Mem(&HFFF8) = &H80 : Mem(&HFFF9) = &H40   ' temperature long with bit 31 set
        Dim Failed As Exception = Nothing
        Dim OnError As Threading.ThreadExceptionEventHandler = Sub(s, e) Failed = e.Exception
        AddHandler Application.ThreadException, OnError
        Try
            Dim w As MainWindow = Start(Of MainWindow)()
            Until(Function() w.SBP_TempNd31.Text.EndsWith("C") Or Failed IsNot Nothing)
            Assert.Null(Failed)
            w.TC_ParamTree.SelectedNode = w.TC_ParamTree.Nodes(0).Nodes(0)
            w.MenuItem21.PerformClick()
            Assert.Contains("Page Name :    General / Info", Clipboard.GetText())
        Finally
            RemoveHandler Application.ThreadException, OnError
        End Try
    End Sub
End Class
