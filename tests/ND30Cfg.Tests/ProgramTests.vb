Imports System.IO
Imports System.Linq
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
    Public Sub ParameterFilesAreSavedWithTheDrivesValuesAndLoadedBack()
        Dim Mem As Byte() = Drive(Of Byte)("Mem")
        ' NodeID, the first RAM parameter, and operating mode and feedback as ParamMotorFeedback
        ' maps them.
        Dim Values As New Dictionary(Of Integer, Byte) From {{&HC0EE, &H2A}, {&HFEA0, &HAB}, {&HFF2A, &H5A}, {&HFF05, &H3}}
        For Each v As KeyValuePair(Of Integer, Byte) In Values
            Mem(v.Key) = v.Value
        Next
        Dim w As MainWindow = Start(Of MainWindow)()
        Dim Dir As String = Path.GetTempPath()
        Dim Msg As Func(Of String, String) = Function(Key) New Resources.ResourceManager("ND30Cfg.DialogFileTransferMsg", GetType(C_ParamPage).Assembly).GetString(Key)
        ' Saves, or loads, the file chosen in the file dialog through File / Save to file... or
        ' Load from file...; closes the dialog and gives the message it showed at the end.
        Dim Transfer As Func(Of Boolean, String, String) = Function(Load, Name)
                                                               Dim Message As String = Nothing
                                                               Dim t As New Timer() With {.Interval = 50}
                                                               AddHandler t.Tick, Sub()
                                                                                      Dim d As DialogFileTransfer = Application.OpenForms.OfType(Of DialogFileTransfer)().FirstOrDefault(Function(f) f.Visible)
                                                                                      If d Is Nothing Then Exit Sub
                                                                                      t.Stop()
                                                                                      AcceptDialog(Dir & Name)
                                                                                      d.FileSelect.PerformClick()
                                                                                      If Load Then d.BLoad.PerformClick() Else d.BStore.PerformClick()
                                                                                      Until(Function() d.L_MessageDisplay.Text <> Msg("WaitMessage"))
                                                                                      Message = d.L_MessageDisplay.Text
                                                                                      d.BClose.PerformClick()
                                                                                  End Sub
                                                               t.Start()
                                                               If Load Then w.MenuItem4.PerformClick() Else w.MenuItem5.PerformClick()
                                                               Assert.True(w.Enabled)
                                                               Return Message
                                                           End Function
        For Each f As String In {"new.ND3", "param.dat", "report.html"}
            File.Delete(Dir & f)
            Assert.Equal(Msg("SaveSuccessMessage"), Transfer(False, f))
        Next
        Assert.Contains("[0001] -Dateiname:       new.ND3", File.ReadAllLines(Dir & "new.ND3"))
        Assert.Contains("[4003] -C0EE..C0EE:  2A ; NodeID", File.ReadAllLines(Dir & "param.dat"))
        Dim Html As String = File.ReadAllText(Dir & "report.html").Replace(vbCr, "")
        Assert.Contains("<td>0xFF2A" & vbLf & "<td>B'01011010", Html)
        Assert.Contains("<td>0xFF05" & vbLf & "<td>B'00000011", Html)

        ' Both parameter files load back; one with a lower-case hex digit is refused.
        File.WriteAllText(Dir & "bad.ND3", File.ReadAllText(Dir & "new.ND3").Replace(" AB ", " ab "))
        For Each f As String In {"new.ND3", "param.dat", "bad.ND3"}
            Mem(&HC0EE) = 0 : Mem(&HFEA0) = 0
            Assert.Equal(Msg(If(f = "bad.ND3", "InvalidFileMessage", "LoadSuccessMessage")), Transfer(True, f))
            Assert.Equal(If(f = "bad.ND3", {0, 0}, {&HAB, &H2A}), {CInt(Mem(&HFEA0)), CInt(Mem(&HC0EE))})
        Next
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

    <Fact>
    Public Sub InfoEndsItsDialogAndPasswordItemAsksForThePassword()
        Dim w As MainWindow = Start(Of MainWindow)()
        Dim Shown As New List(Of Form)
        Dim Dialog As Func(Of Form, Boolean) = Function(f) TypeOf f Is DialogInfo Or TypeOf f Is DialogPassword
        ' ? / Info..., closed with its button, then with its close box: the window is usable again.
        For Each Dismiss As Action(Of Form) In New Action(Of Form)() {Sub(f) CType(f, DialogInfo).Button1.PerformClick(), Sub(f) f.Close()}
            Dim t As Timer = Dismissing(Dialog, Dismiss, Shown)
            w.MenuItem38.PerformClick()
            t.Stop()
            Assert.True(w.Enabled)
        Next
        ' Options / Password... opens the password dialog, Customer level none.
        Dim Item As Func(Of String, MenuItem) = Function(Text) w.MenuItem23.MenuItems.Cast(Of MenuItem)().First(Function(m) m.Text = Text)
        Dim tp As Timer = Dismissing(Dialog, Sub(f) f.Close(), Shown)
        Item("Password...").PerformClick()
        Item("Customer level").PerformClick()
        tp.Stop()
        Assert.Equal({GetType(DialogInfo), GetType(DialogInfo), GetType(DialogPassword)}, Shown.Select(Function(f) f.GetType()))
    End Sub
End Class
