' Tests the scope display WinScope and its channel settings page ParamScopeSignal. Record feeds
' two synthetic channels into a 700 x 500 WinScope, so tests can read its bitmap pixels and
' plotted spectrum. The picker and preset tests host the page in a shown form and call ParamActive
' first. Finally always deactivates the page and disposes the form. The picker test checks the
' value the page writes into entry 5 of the map's SCOPE index.
Imports System.Drawing
Imports System.Linq

Public Class ScopeTests
    Inherits DriveTest

    ' 700 x 500 window: bitmap 690 x 470, axes from (30, 30), 630 x 345 px, 8 divisions of 43.125 px.
    Private Function Record(ByVal Ch1 As Func(Of Integer, Integer), ByVal Ch2 As Integer) As WinScope
        Dim scp As New WinScope(Nothing, Dic)
        ' Element 0 stays zero; sample i - 1 goes into d(i) for i from 1 to 128.
        Dim d(128) As Long
        scp.Size = New Size(700, 500)
        scp.SetSignalEnable(1, True)
        scp.SetSignalEnable(2, True)
        For i As Integer = 1 To 128
            ' Channel 1 fills the top byte and channel 2 the byte below; And &HFF turns -1 into
            ' 255, which SIGNED8 reads back as -1. Ch1 = 64 and Ch2 = 64 give &H40400000.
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
        ' With the middle line at 30 + 172.5 = 202.5, two divisions of 43.125 up is 116.25, so
        ' yellow at y 116. The bottom at 375 minus 86.25 is 288.75, so lime at y 289.
        Assert.Equal(Color.Lime.ToArgb(), bmp.GetPixel(300, 289).ToArgb())
        ' y 200 lies between the two traces, so only background shows there.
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
        ' An amplitude of 100 should read back near 100 in bin 192, while the second harmonic in
        ' bin 384 stays near zero.
        Assert.InRange(f(192), 98.0, 102.0)
        Assert.InRange(f(384), 0.0, 1.0)
    End Sub

    <Fact>
    Public Sub AbortInThePickerKeepsTheChannelAndOkSamplesThePickedSignal()
        Dim Host As New Windows.Forms.Form()
        Dim p As New ParamScopeSignal(Dic, Map, New WinScope(Map, Dic))
        ' The user opens channel 2's list and chooses "...", which opens the register picker.
        Dim ChooseOther As Action = Sub()
                                        ' OnDropDown is protected, so reflection raises the same
                                        ' drop-down a user click would before "..." is chosen.
                                        p.CB_Kanal2.GetType().GetMethod("OnDropDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                                            .Invoke(p.CB_Kanal2, {EventArgs.Empty})
                                        p.CB_Kanal2.SelectedItem = "..."
                                    End Sub
        Try
            Host.Controls.Add(p)
            Host.Show()
            p.ParamActive()
            ' A 16-bit signal is sampled at its high byte when zoomed.
            Dim Zoom As Integer = If(p.CB_Lupe2.Checked, 1, 0)
            p.CB_Kanal2.SelectedItem = "nist"
            ' A name is typed, but the call passes False, and the asserts show channel 2, its
            ' "..." entry and map entry 5 all unchanged.
            Pick(Sub(d) d.TB_Auswahl.Text = "Sollwert", ChooseOther, False)
            Assert.Equal("nist", p.CB_Kanal2.Text)
            Assert.Contains("...", p.CB_Kanal2.Items.Cast(Of String)())
            Assert.Equal(&HFE68 + Zoom, Map.getData(C_NBMap.E_MainIndex.SCOPE, 5))
            Pick(Sub(d)
                     d.RB_Variable.PerformClick()
                     ' Clearing first makes the text really change, so the change handling runs
                     ' even if "Sollwert" was already there.
                     d.TB_Auswahl.Text = ""
                     d.TB_Auswahl.Text = "Sollwert"
                 End Sub, ChooseOther)
            Assert.Equal("Sollwert", p.CB_Kanal2.Text)
            Assert.Equal(&HFE60 + Zoom, Map.getData(C_NBMap.E_MainIndex.SCOPE, 5))
        Finally
            p.ParamDeactive()
            Host.Dispose()
        End Try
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
            ' Preset slot 9 is what Finally removes from the registry afterwards.
            p.NUD_Setting.Value = 9
            p.CB_Enable2.Checked = False
            p.CB_Lupe1.Checked = True
            p.BN_Save.PerformClick()
            p.CB_Enable2.Checked = True
            p.CB_Lupe1.Checked = False
            ' Loading must undo the two changes made after saving, restoring the saved states.
            p.BN_Load.PerformClick()
            Assert.False(p.CB_Enable2.Checked)
            Assert.True(p.CB_Lupe1.Checked)
        Finally
            p.ParamDeactive()
            Host.Dispose()
            ' False keeps the cleanup from throwing when the key is absent, for example when the
            ' save never ran.
            Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Software\Evteza\ND30Cfg\Scope\9", False)
        End Try
    End Sub
End Class
