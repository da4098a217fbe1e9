' Runs the resolver tuning page inside a real MainWindow. A subclass exposes the page and its tree
' index. Open adds a tree node tagged with that index and selects it. Channel1 reads channel 1's
' first plotted sample through the page's MyScope field. The hold and copy tests first write 20
' into the byte after the "nist" register in the drive's Mem array, then wait until Channel1 is
' nonzero before acting on the recording.
Imports System.Windows.Forms

' Jobs of the resolver tuning page inside MainWindow against the NBServer stand-in.
Public Class ResolverTuningTests
    Inherits DriveTest

    ' MainWindow with its tuning page, which the tree lists only from user level 1 on.
    Private Class TuningWindow
        Inherits MainWindow
        Public ReadOnly Property Page As C_ParamResolverTuning
            Get
                Return ParamResolverTuning
            End Get
        End Property
        Public ReadOnly Property Index As Integer
            Get
                Return ParamResolverTuningIndex
            End Get
        End Property
    End Class

    ' Selects the page as its tree node would, with a 20 ms tick instead of 500 ms.
    Private Function Open() As C_ParamResolverTuning
        Dim w As TuningWindow = Start(Of TuningWindow)()
        w.MainTimer.Interval = 20
        Dim n As TreeNode = w.TC_ParamTree.Nodes.Add("Tuning")
        ' The Tag must carry the page index before the node is selected, since selecting it is
        ' what brings the page up.
        n.Tag = w.Index
        w.TC_ParamTree.SelectedNode = n
        Return w.Page
    End Function

    Private Function Channel1(ByVal p As C_ParamResolverTuning) As Integer
        ' Sized for GetPlottedData: 128 samples per channel, 2049 spectrum values and 4097 time
        ' values.
        Dim c1(127), c2(127), c3(127), c4(127) As Integer
        Dim f(2048) As Double
        Dim t(4096) As Integer
        ' MyScope is looked up with both public and non-public flags, so the lookup works however
        ' the field is declared.
        CType(GetType(C_ParamResolverTuning).GetField("MyScope", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public).GetValue(p), WinScope).GetPlottedData(c1, c2, c3, c4, f, t)
        Return c1(0)
    End Function

    <Fact>
    Public Sub AutoStartEndsWithTheTuningResult()
        Dim p As C_ParamResolverTuning = Open()
        Click(p.CB_AutoStart)
        ' Waiting for "---" makes sure the run has begun before the loop below watches the
        ' checkbox clear.
        Until(Function() p.TB_Harmonic1.Text = "---")
        Dim t As Date = Now
        ' Pumps messages so the 20 ms timer keeps ticking on this thread, and gives up after 60
        ' seconds so the asserts report a hung run.
        Do While p.CB_AutoStart.Checked And (Now - t).TotalSeconds < 60
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
        Assert.False(p.CB_AutoStart.Checked)
        Assert.True(p.CB_AutoAbort.Checked)
        Assert.Equal("0.0", p.TB_Harmonic1.Text)
        Assert.InRange(CInt(p.TB_RSTD.Text), 4, 19)
        Assert.InRange(CInt(p.TB_RCTD.Text), 4, 19)
        ' Finish step: control bits 0 and 7 set again
        Until(Function() (Drive(Of Byte)("Mem")(&HFF52) And &H81) = &H81)
    End Sub

    <Fact>
    Public Sub HoldFreezesTheRecording()
        Dim Mem As Byte() = Drive(Of Byte)("Mem")
        Dim a As Integer = Dic.RegisterByName("nist", C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Adress + 1
        ' With 20 in this byte, channel 1 records a nonzero value, which the wait below needs.
        Mem(a) = 20
        Dim p As C_ParamResolverTuning = Open()
        Until(Function() Channel1(p) <> 0)
        Dim Shown As Integer = Channel1(p)
        Click(p.CB_Hold)
        Dim t As Date = Now
        ' A time-only condition makes Until a one-second pause.
        Until(Function() (Now - t).TotalSeconds > 1)
        ' Changing the source after Hold is set: if the recording were still updating, Channel1
        ' would no longer equal Shown.
        Mem(a) = 60
        t = Now
        Until(Function() (Now - t).TotalSeconds > 2)
        Assert.Equal(Shown, Channel1(p))
        Assert.True(p.CB_Hold.Checked)
    End Sub

    <Fact>
    Public Sub CopyPutsTheRecordingOnTheClipboard()
        Drive(Of Byte)("Mem")(Dic.RegisterByName("nist", C_Dictionary.E_AccessLevel.PRIVATE_OBJECTS).Adress + 1) = 20
        Dim p As C_ParamResolverTuning = Open()
        Until(Function() Channel1(p) <> 0)
        ' Presetting the clipboard keeps text from an earlier test from passing the Contains
        ' check.
        Clipboard.SetText("-")
        p.BN_Copy.PerformClick()
        Assert.Contains("Ch1 (Type) :  nist", Clipboard.GetText())
    End Sub
End Class
