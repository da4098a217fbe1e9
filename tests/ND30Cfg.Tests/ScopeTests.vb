Imports System.Drawing

Public Class ScopeTests
    Inherits DriveTest

    ' 700 x 500 window: bitmap 690 x 470, axes from (30, 30), 630 x 345 px, 8 divisions of 43.125 px.
    Private Function Record(ByVal Ch1 As Func(Of Integer, Integer), ByVal Ch2 As Integer) As WinScope
        Dim scp As New WinScope(Nothing, Dic)
        Dim d(128) As Long
        scp.Size = New Size(700, 500)
        scp.SetSignalEnable(1, True)
        scp.SetSignalEnable(2, True)
        For i As Integer = 1 To 128
            d(i) = (CLng(Ch1(i - 1) And &HFF) << 24) Or (CLng(Ch2 And &HFF) << 16)
        Next
        scp.SetSignalData(d, C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.UNSIGNED8, _
                          C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.SIGNED8)
        scp.UpdateScreen()
        Return scp
    End Function

    <Fact>
    Public Sub RecordedChannelsAreDrawnAtTheirValues()
        ' 64 at 32 per division is two divisions: signed from the middle line, unsigned from the bottom.
        Dim bmp As Bitmap = CType(Record(Function(i) 64, 64).BackgroundImage, Bitmap)
        Assert.Equal(Color.Yellow.ToArgb(), bmp.GetPixel(300, 116).ToArgb())
        Assert.Equal(Color.Lime.ToArgb(), bmp.GetPixel(300, 289).ToArgb())
        Assert.Equal(Color.Black.ToArgb(), bmp.GetPixel(300, 200).ToArgb())
    End Sub

    <Fact>
    Public Sub SpectrumShowsTheHarmonicOfChannel1()
        ' Six periods in 128 samples land in bin 6 * 4096 / 128 = 192, read as in FrequenzReport.
        Dim scp As WinScope = Record(Function(i) CInt(100 * Math.Sin(2 * Math.PI * 6 * i / 128)), 0)
        Dim c1(127), c2(127), c3(127), c4(127) As Integer
        Dim f(2048) As Double
        Dim t(4096) As Integer
        scp.GetPlottedData(c1, c2, c3, c4, f, t)
        Assert.InRange(f(192), 98.0, 102.0)
        Assert.InRange(f(384), 0.0, 1.0)
    End Sub

    <Fact>
    Public Sub PresetSavesAndLoadsTheChannelSettings()
        Dim Host As New Windows.Forms.Form()
        Dim p As New ParamScopeSignal(Dic, Map, New WinScope(Map, Dic))
        Try
            Host.Controls.Add(p)
            Host.Show()
            p.ParamActive()
            p.TC_Oscilloscope.SelectedTab = p.TP_Settings
            p.NUD_Setting.Value = 9
            p.CB_Enable2.Checked = False
            p.CB_Lupe1.Checked = True
            p.BN_Save.PerformClick()
            p.CB_Enable2.Checked = True
            p.CB_Lupe1.Checked = False
            p.BN_Load.PerformClick()
            Assert.False(p.CB_Enable2.Checked)
            Assert.True(p.CB_Lupe1.Checked)
        Finally
            p.ParamDeactive()
            Host.Dispose()
            Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Software\Evteza\ND30Cfg\Scope\9", False)
        End Try
    End Sub
End Class
