''' <summary>
''' Draws a four-channel oscilloscope trace and a spectrum of channel 1 into an off-screen bitmap
''' that serves as the form's background image. The Set methods only store settings or samples and
''' raise m_NeedToRedraw through SignalUpdate. Nothing is painted until UpdateScreen runs, and it
''' then redraws, recreates or first creates the bitmap according to the highest pending state.
''' SetSignalData unpacks 128 packed values into the four channel arrays with one of four DatAqcu
''' routines, chosen by the two 16-bit flags, and then recomputes the spectrum, which GetPlottedData
''' copies out together with the channels. Closing only hides the form, so the same instance can be
''' shown again.
''' </summary>
Public Class WinScope
    Inherits System.Windows.Forms.Form
    Dim map As C_NBMap
    Dim dic As C_Dictionary

    '################################################################################################
    ' Private declarations
    '################################################################################################
    Private m_NeedToRedraw As RedrawState = RedrawState.NotInitialized
    ''' <summary>
    ''' Only decides whether the trigger mark is drawn: AutoTrigger suppresses it.
    ''' </summary>
    Private m_TriggerMode As E_TriggerMode = E_TriggerMode.AutoTrigger
    Private m_bHoldState As Boolean = False
    Private m_iTriggerDelay As Integer = 0
    Private m_bTriggerVisible As Boolean = False
    Private m_Image As System.Drawing.Bitmap

    ''' <summary>
    ''' Samples per channel in one record; the spectrum pads these up to N points.
    ''' </summary>
    Const SCPLEN As Integer = 128
    ''' <summary>
    ''' Decoded channel values, indices 0 to 127, overwritten in place by the DatAqcu routines on
    ''' every SetSignalData.
    ''' </summary>
    Dim m_Channel1Data(SCPLEN - 1) As Integer
    Dim m_Channel2Data(SCPLEN - 1) As Integer
    Dim m_Channel3Data(SCPLEN - 1) As Integer
    Dim m_Channel4Data(SCPLEN - 1) As Integer
    ''' <summary>
    ''' Indices 1 to 4 enable the channels and 5 enables the spectrum trace, which also forces the
    ''' grid; SetSignalEnable writes any index straight in, so only 0 to 5 are accepted.
    ''' </summary>
    Dim m_bEnable(5) As Boolean
    ''' <summary>
    ''' Set in the Resize handler; UpdateScreen needs them non-zero, because a Bitmap of zero size
    ''' throws.
    ''' </summary>
    Dim m_ContentWidth As Integer
    Dim m_ContentHeight As Integer
    Dim LengthAxesX As Integer
    Dim LengthAxesY As Integer
    ''' <summary>
    ''' Margin around the axes in pixels; m_LegendHeight is reserved below the axes for the legend.
    ''' </summary>
    Dim m_Border As Integer = 30
    Dim m_LegendHeight As Integer = 65
    ''' <summary>
    ''' Sample increments per vertical division; the constructor replaces this start value with 32.
    ''' </summary>
    Dim m_iIncPerDivAtTime As Integer = 1
    Dim m_iIncPerDivAtFreq As Integer = 1
    ''' <summary>
    ''' Set16BitModeForCh12 and Set16BitModeForCh34 set these flags; they select the unpack routine
    ''' and hide channel 2 or 4 in the drawing.
    ''' </summary>
    Dim m_b16BitCh12 As Boolean = False
    Dim m_b16BitCh34 As Boolean = False
    ''' <summary>
    ''' Kept from the last SetSignalData; they place the zero line and decide whether a grid is
    ''' needed.
    ''' </summary>
    Dim m_Ch1Type As C_Dictionary.E_DataType = C_Dictionary.E_DataType.SIGNED8
    Dim m_Ch2Type As C_Dictionary.E_DataType = C_Dictionary.E_DataType.SIGNED8
    Dim m_Ch3Type As C_Dictionary.E_DataType = C_Dictionary.E_DataType.SIGNED8
    Dim m_Ch4Type As C_Dictionary.E_DataType = C_Dictionary.E_DataType.SIGNED8
    Dim m_sSignal1Name As String = "Ch 1"
    Dim m_sSignal2Name As String = "Ch 2"
    Dim m_sSignal3Name As String = "Ch 3"
    Dim m_sSignal4Name As String = "Ch 4"
    Dim m_SignalFreqName As String = "FFT"
    Dim m_sTimeBaseName As String = String.Empty
    Dim m_sFreqBaseName As String = String.Empty
    '################################################################################################




    Public Sub New(ByRef NBMAP As C_NBMap, ByRef Dictionary As C_Dictionary)
        InitializeComponent()
        ' Must fill the tables before any FrequenzAnalysis, because the DFT reads them.
        Init_Sine_Cosine_Table()
        map = NBMAP
        dic = Dictionary
        ' With 32 per division, a signed 8-bit range of -128 to 127 spans 4 divisions each way,
        ' which is exactly half of the 8-division height.
        m_iIncPerDivAtTime = 32
        m_iIncPerDivAtFreq = 32
    End Sub

    Public Enum E_TriggerMode
        AutoTrigger = 0
        LevelTrigger = 1
        BitTrigger = 2
    End Enum

    ''' <summary>
    ''' Ordered by the amount of work needed, so a larger value always includes the work of a
    ''' smaller one.
    ''' </summary>
    Private Enum RedrawState
        EveryThingIsUptoDate = 1
        ContextChanged = 2
        SizeChanged = 3
        NotInitialized = 4
    End Enum
    Private Sub SignalUpdate(ByVal NewState As RedrawState)
        ' Only raises the state. For example, a pending SizeChanged (3) stays when ContextChanged
        ' (2) arrives, so the bitmap is still recreated.
        If NewState > m_NeedToRedraw Then
            m_NeedToRedraw = NewState
        End If
    End Sub

    '###########################################################################################################
    ' Signal Interface Procedures
    '###########################################################################################################

    Sub SetRefreshRateTooHighDisplay(ByVal State As Boolean)
        ' Toggles a label control drawn over the bitmap, so no redraw is requested.
        LB_Refreshrate.Visible = State
    End Sub

    Sub SetHoldDisplay(ByVal State As Boolean)
        ' Only the label reflects the hold state; no redraw is requested.
        m_bHoldState = State
        LB_Hold.Visible = m_bHoldState
    End Sub

    Sub SetTriggerMode(ByVal mode As E_TriggerMode)
        ' Requests no redraw, so the mark follows the new mode only at the next redraw raised by
        ' another setter or by new data.
        m_TriggerMode = mode
    End Sub

    Sub SetTriggerDelayDisplay(ByVal Delay As Integer)
        ' One delay step equals 20 samples in BitmapRedraw; only zero or negative delays produce a
        ' mark.
        m_iTriggerDelay = Delay
        SignalUpdate(RedrawState.ContextChanged)
    End Sub

    Sub ResetTriggerMark()
        ' Hidden until the next SetSignalData makes the mark visible again.
        m_bTriggerVisible = False
        SignalUpdate(RedrawState.ContextChanged)
    End Sub

    Sub SetSignalEnable(ByVal iNr As Integer, ByVal bEn As Boolean)
        m_bEnable(iNr) = bEn
        SignalUpdate(RedrawState.ContextChanged)
    End Sub

    Sub SetSignalName(ByVal iNr As Integer, ByVal sName As String)
        ' Numbers other than 1 to 4 change nothing but still request a redraw; the spectrum label
        ' is not set here.
        Select Case iNr
            Case 1 : m_sSignal1Name = sName
            Case 2 : m_sSignal2Name = sName
            Case 3 : m_sSignal3Name = sName
            Case 4 : m_sSignal4Name = sName
        End Select
        SignalUpdate(RedrawState.ContextChanged)
    End Sub

    Sub SetTimeBaseDisplay(ByVal sTimeBaseName As String, ByVal sFreqBaseName As String)
        ' The frequency base name is appended to the spectrum's legend entry.
        m_sTimeBaseName = sTimeBaseName
        m_sFreqBaseName = sFreqBaseName
        SignalUpdate(RedrawState.ContextChanged)
    End Sub

    Sub SetYResolutionAtTime(ByVal iIncDiv As Integer)
        ' Divides every sample in BitmapRedraw, so it must be non-zero.
        m_iIncPerDivAtTime = iIncDiv
        SignalUpdate(RedrawState.ContextChanged)
    End Sub

    Sub SetYResolutionAtFreq(ByVal iIncDiv As Integer)
        m_iIncPerDivAtFreq = iIncDiv
        SignalUpdate(RedrawState.ContextChanged)
    End Sub

    Sub Set16BitModeForCh12(ByVal bState As Boolean)
        ' Picks the unpack routine for the next SetSignalData; the redraw it requests already
        ' hides channel 2 for the old data.
        m_b16BitCh12 = bState
        SignalUpdate(RedrawState.ContextChanged)
    End Sub

    Sub Set16BitModeForCh34(ByVal bState As Boolean)
        m_b16BitCh34 = bState
        SignalUpdate(RedrawState.ContextChanged)
    End Sub


    ''' <summary>
    ''' Reads NewScopeData at indices 1 to 128, so the array needs at least 129 elements, each
    ''' packing all four channels.
    ''' </summary>
    Sub SetSignalData(ByRef NewScopeData() As Long, ByVal Ch1Type As C_Dictionary.E_DataType, _
                                       ByVal Ch2Type As C_Dictionary.E_DataType, _
                                       ByVal Ch3Type As C_Dictionary.E_DataType, _
                                       ByVal Ch4Type As C_Dictionary.E_DataType)
        ' A channel counts as signed only for the SIGNED8, SIGNED16 and SIGNED32 types, the same
        ' set IsChannelSigned accepts.
        Dim Ch1Signed As Boolean = True
        Dim Ch2Signed As Boolean = True
        Dim Ch3Signed As Boolean = True
        Dim Ch4Signed As Boolean = True
        m_Ch1Type = Ch1Type
        m_Ch2Type = Ch2Type
        m_Ch3Type = Ch3Type
        m_Ch4Type = Ch4Type
        ' Each new record shows the trigger mark again until ResetTriggerMark hides it.
        m_bTriggerVisible = True
        Select Case Ch1Type
            Case C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.SIGNED16, C_Dictionary.E_DataType.SIGNED32
                Ch1Signed = True
            Case Else
                Ch1Signed = False
        End Select
        Select Case Ch2Type
            Case C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.SIGNED16, C_Dictionary.E_DataType.SIGNED32
                Ch2Signed = True
            Case Else
                Ch2Signed = False
        End Select
        Select Case Ch3Type
            Case C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.SIGNED16, C_Dictionary.E_DataType.SIGNED32
                Ch3Signed = True
            Case Else
                Ch3Signed = False
        End Select
        Select Case Ch4Type
            Case C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.SIGNED16, C_Dictionary.E_DataType.SIGNED32
                Ch4Signed = True
            Case Else
                Ch4Signed = False
        End Select
        ' The four combinations of the two flags each select exactly one routine.
        If Not (m_b16BitCh12 Or m_b16BitCh34) Then
            DatAqcu8_8_8_8(NewScopeData, m_Channel1Data, m_Channel2Data, m_Channel3Data, m_Channel4Data, Ch1Signed, Ch2Signed, Ch3Signed, Ch4Signed)
        ElseIf m_b16BitCh12 And Not m_b16BitCh34 Then
            DatAqcu16_8_8(NewScopeData, m_Channel1Data, m_Channel2Data, m_Channel3Data, m_Channel4Data, Ch1Signed, Ch2Signed, Ch3Signed, Ch4Signed)
        ElseIf Not m_b16BitCh12 And m_b16BitCh34 Then
            DatAqcu8_8_16(NewScopeData, m_Channel1Data, m_Channel2Data, m_Channel3Data, m_Channel4Data, Ch1Signed, Ch2Signed, Ch3Signed, Ch4Signed)
        ElseIf m_b16BitCh12 And m_b16BitCh34 Then
            DatAqcu16_16(NewScopeData, m_Channel1Data, m_Channel2Data, m_Channel3Data, m_Channel4Data, Ch1Signed, Ch2Signed, Ch3Signed, Ch4Signed)
        End If
        ' Spectrum of channel 1, ready for GetPlottedData and the FFT view before the next
        ' UpdateScreen.
        FrequenzAnalysis(m_Channel1Data)
        ' New data only marks the bitmap stale; it appears on the next UpdateScreen.
        SignalUpdate(RedrawState.ContextChanged)
    End Sub

#Region "Drawing bitmap"

    '###########################################################################################################
    ' Draw time data section
    '###########################################################################################################
    Sub UpdateScreen()
        ' Does the work for the highest state raised since the last call, then marks everything up
        ' to date, so calls with nothing pending cost nothing.
        Select Case m_NeedToRedraw
            Case RedrawState.EveryThingIsUptoDate
                'Nothing to do
            Case RedrawState.ContextChanged
                ' The bitmap is already the background image, so repainting into it and
                ' invalidating is enough.
                BitmapRedraw()
                Invalidate()
                m_NeedToRedraw = RedrawState.EveryThingIsUptoDate

            Case RedrawState.SizeChanged
                ' The old bitmap is disposed before being replaced with one of the size the Resize
                ' handler computed.
                m_Image.Dispose()
                m_Image = New System.Drawing.Bitmap(m_ContentWidth, m_ContentHeight)
                BitmapRedraw()
                BackgroundImage = m_Image
                Invalidate()
                m_NeedToRedraw = RedrawState.EveryThingIsUptoDate

            Case RedrawState.NotInitialized
                ' First call, with no bitmap yet; the Resize handler must already have set a
                ' non-zero content size.
                m_Image = New System.Drawing.Bitmap(m_ContentWidth, m_ContentHeight)
                BitmapRedraw()
                BackgroundImage = m_Image
                Invalidate()
                ' Keeps the bitmap centred when the form's client area differs from the content
                ' size.
                BackgroundImageLayout = ImageLayout.Center
                m_NeedToRedraw = RedrawState.EveryThingIsUptoDate

            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Paints m_Image: frame and 8 x 8 grid of the axes, the enabled channels 1 to 4 (zero line in
    ''' the middle for signed types, at the bottom otherwise, m_iIncPerDivAtTime per division,
    ''' clipped at the frame), the spectrum of channel 1 when channel 5 is enabled, the legend
    ''' below the axes and the trigger mark. In 16-bit mode channels 2 and 4 carry the same data
    ''' as 1 and 3 and are not drawn again.
    ''' </summary>
    Private Sub BitmapRedraw()
        ' The Graphics object is disposed at the end of the method.
        Dim g As Graphics = Graphics.FromImage(m_Image)
        ' Jagged arrays let one loop over ch handle all four channels.
        Dim Data()() As Integer = {m_Channel1Data, m_Channel2Data, m_Channel3Data, m_Channel4Data}
        Dim Types() As C_Dictionary.E_DataType = {m_Ch1Type, m_Ch2Type, m_Ch3Type, m_Ch4Type}
        Dim Names() As String = {m_sSignal1Name, m_sSignal2Name, m_sSignal3Name, m_sSignal4Name, m_SignalFreqName & "      " & m_sFreqBaseName}
        Dim Colors() As Color = {Color.Yellow, Color.Lime, Color.Cyan, Color.Magenta, Color.Orange}
        Dim bShow(4) As Boolean
        ' A grid is drawn when the spectrum is shown, or when any shown channel has a type
        ' DoNeedGrid accepts, so bit-type channels alone get none.
        Dim bGrid As Boolean = m_bEnable(5)
        Dim Bottom As Single = m_Border + LengthAxesY
        ' Each axis is split into 8 divisions.
        Dim DivX As Single = LengthAxesX / 8.0F
        Dim DivY As Single = LengthAxesY / 8.0F
        Dim Pts(SCPLEN - 1) As PointF
        ' One point per spectrum bin, 2048 for N = 4096.
        Dim FreqPts(N \ 2 - 1) As PointF
        Dim Zero, x As Single
        Dim i, ch As Integer

        g.Clear(Color.Black)
        For ch = 0 To 3
            ' Example: with 16-bit channels 1 and 2 and channel 2 enabled, bShow(1) is False,
            ' because channel 2 only repeats channel 1.
            bShow(ch) = m_bEnable(ch + 1) And Not ((ch = 1 And m_b16BitCh12) Or (ch = 3 And m_b16BitCh34))
            bGrid = bGrid Or (bShow(ch) And DoNeedGrid(Types(ch)))
        Next
        bShow(4) = m_bEnable(5)
        If bGrid Then
            Dim GridPen As New Pen(Color.DimGray)
            GridPen.DashStyle = Drawing2D.DashStyle.Dot
            ' Seven inner lines in each direction divide the frame into 8 by 8 cells.
            For i = 1 To 7
                g.DrawLine(GridPen, m_Border + i * DivX, m_Border, m_Border + i * DivX, Bottom)
                g.DrawLine(GridPen, m_Border, m_Border + i * DivY, m_Border + LengthAxesX, m_Border + i * DivY)
            Next
        End If
        g.DrawRectangle(Pens.Gray, m_Border, m_Border, LengthAxesX, LengthAxesY)

        For ch = 0 To 3
            If bShow(ch) Then
                ' Signed data is centred, while unsigned, hex, bit and degree data rise from the
                ' bottom edge.
                Zero = If(IsChannelSigned(Types(ch)), m_Border + LengthAxesY / 2.0F, Bottom)
                For i = 0 To SCPLEN - 1
                    ' Sample 0 lands on the left edge and sample 127 on the right. For y with
                    ' LengthAxesY 400 (DivY 50), increment 32 and value 64: 64 * 50 / 32 = 100 px
                    ' above the zero line, i.e. 2 divisions, then clamped into the frame.
                    Pts(i) = New PointF(m_Border + i * LengthAxesX / CSng(SCPLEN - 1), _
                                        Math.Min(Math.Max(Zero - Data(ch)(i) * DivY / m_iIncPerDivAtTime, m_Border), Bottom))
                Next
                g.DrawLines(New Pen(Colors(ch)), Pts)
            End If
        Next
        ' The spectrum runs from bin 0 to N / 2 - 1 (half the sample rate) across the axes.
        If bShow(4) Then
            For i = 0 To N \ 2 - 1
                ' Spectrum magnitudes rise from the bottom edge, scaled by m_iIncPerDivAtFreq per
                ' division and clamped like the channels.
                FreqPts(i) = New PointF(m_Border + i * LengthAxesX / CSng(N \ 2 - 1), _
                                        Math.Min(Math.Max(Bottom - CSng(m_freq(i)) * DivY / m_iIncPerDivAtFreq, m_Border), Bottom))
            Next
            g.DrawLines(New Pen(Colors(4)), FreqPts)
        End If

        ' Legend: time base under the axes, then the names in two columns and three rows.
        g.DrawString(m_sTimeBaseName, Font, Brushes.Gray, m_Border, Bottom + 5)
        ' ch Mod 2 selects the column and ch \ 2 the 20-pixel row, so the spectrum (ch 4) sits in
        ' the left column of the third row.
        For ch = 0 To 4
            If bShow(ch) Then
                g.DrawString(Names(ch), Font, New SolidBrush(Colors(ch)), m_Border + (ch Mod 2) * LengthAxesX / 2.0F, Bottom + m_Border + (ch \ 2) * 20)
            End If
        Next

        ' The trigger lies at sample -20 * delay (see ParamScopeSignal.ParamUpdateScope), so a
        ' positive delay puts it before the record and no mark is drawn.
        If m_bTriggerVisible And m_TriggerMode <> E_TriggerMode.AutoTrigger And m_iTriggerDelay <= 0 Then
            ' Example: delay -1 gives x = m_Border + 20 * LengthAxesX / 127, the position of
            ' sample 20.
            x = m_Border - m_iTriggerDelay * 20 * LengthAxesX / CSng(SCPLEN - 1)
            ' A small triangle pointing down onto the top edge of the frame.
            g.FillPolygon(Brushes.Red, New PointF() {New PointF(x - 5, m_Border - 10), New PointF(x + 5, m_Border - 10), New PointF(x, m_Border)})
        End If
        g.Dispose()
    End Sub

    ''' <summary>
    ''' The channel arrays are reallocated to 128 elements, but dFFT_Freq and iFFT_Time are filled
    ''' without ReDim, so they must already hold at least 2048 and 4096 elements.
    ''' </summary>
    Sub GetPlottedData(ByRef Ch1() As Integer, _
                       ByRef Ch2() As Integer, _
                       ByRef Ch3() As Integer, _
                       ByRef Ch4() As Integer, _
                       ByRef dFFT_Freq() As Double, _
                       ByRef iFFT_Time() As Integer)
        ReDim Ch1(SCPLEN - 1)
        ReDim Ch2(SCPLEN - 1)
        ReDim Ch3(SCPLEN - 1)
        ReDim Ch4(SCPLEN - 1)

        Dim i As Integer
        For i = 0 To SCPLEN - 1
            Ch1(i) = m_Channel1Data(i)
            Ch2(i) = m_Channel2Data(i)
            Ch3(i) = m_Channel3Data(i)
            Ch4(i) = m_Channel4Data(i)
        Next

        For i = 0 To (N \ 2) - 1
            dFFT_Freq(i) = m_freq(i)
        Next

        For i = 0 To N - 1
            ' Returns the padded time vector, including the mean padding; CInt rounds to the
            ' nearest integer, with halves going to even.
            iFFT_Time(i) = CInt(m_time(i))
        Next
    End Sub

    '###########################################################################################################
    ' Resize of Form
    '###########################################################################################################
    Private Sub Oszilloskop_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' A minimized form has no usable content area; the restore raises Resize again.
        If WindowState = FormWindowState.Minimized Then Exit Sub
        ' Example: a 650 x 500 form gives 640 x 470 content and axes of 580 x 345 with a 30-pixel
        ' border and a 65-pixel legend.
        m_ContentWidth = Width - 10
        m_ContentHeight = Height - 30
        LengthAxesX = m_ContentWidth - 2 * m_Border
        LengthAxesY = m_ContentHeight - 2 * m_Border - m_LegendHeight
        ' Keeps the hold label 10 pixels from the top-right corner of the content.
        LB_Hold.Location = New Point(m_ContentWidth - LB_Hold.Size.Width - 10, 10)
        ' SizeChanged is the higher state and survives the following ContextChanged.
        SignalUpdate(RedrawState.SizeChanged)
        SignalUpdate(RedrawState.ContextChanged)
    End Sub

#End Region

    '###########################################################################################################
    ' Close Form
    '###########################################################################################################
    Private Sub WinScope_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Cancelling and hiding keeps the instance and its data for the next Show.
        e.Cancel = True
        Me.Hide()
    End Sub

#Region "Data and Draw functions"

    ''' <summary>
    ''' Only the three SIGNED types return True; every other type, listed or not, returns False.
    ''' </summary>
    Private Function IsChannelSigned(ByVal chType As C_Dictionary.E_DataType) As Boolean
        Select Case chType
            Case C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.SIGNED16, C_Dictionary.E_DataType.SIGNED32
                Return True
            Case C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.HEX16, C_Dictionary.E_DataType.HEX32, C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.UNSIGNED16
                Return False
            Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.BIT16
                Return False
            Case C_Dictionary.E_DataType.DEGREE8, C_Dictionary.E_DataType.DEGREE12, C_Dictionary.E_DataType.DEGREE16
                Return False
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' True for the signed, hex, unsigned and degree types; False for the bit types and any type
    ''' not listed.
    ''' </summary>
    Private Function DoNeedGrid(ByVal chType As C_Dictionary.E_DataType) As Boolean
        Select Case chType
            Case C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.SIGNED16, C_Dictionary.E_DataType.SIGNED32
                Return True
            Case C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.HEX16, C_Dictionary.E_DataType.HEX32, C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.UNSIGNED16
                Return True
            Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.BIT16
                Return False
            Case C_Dictionary.E_DataType.DEGREE8, C_Dictionary.E_DataType.DEGREE12, C_Dictionary.E_DataType.DEGREE16
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Covers the four channels and the spectrum flag, indices 1 to 5.
    ''' </summary>
    Private Function IsAnyChannelEnabled() As Boolean
        Dim i As Integer
        Dim Checker As Boolean = False
        For i = 1 To 5
            Checker = Checker Or m_bEnable(i)
        Next
        Return Checker
    End Function

    ''' <summary>
    ''' Reads TotalData(1) to TotalData(128) into slots 0 to 127, taking ByteNofInteger indices 3,
    ''' 2, 1 and 0 for channels 1 to 4; signed channels go through dic.Unsign2Sign with width 8.
    ''' </summary>
    Private Sub DatAqcu8_8_8_8(ByVal TotalData() As Long, _
                         ByRef Signal1() As Integer, _
                         ByRef Signal2() As Integer, _
                         ByRef Signal3() As Integer, _
                         ByRef Signal4() As Integer, _
                         ByVal Ch1Signed As Boolean, _
                         ByVal Ch2Signed As Boolean, _
                         ByVal Ch3Signed As Boolean, _
                         ByVal Ch4Signed As Boolean)
        Dim i As Integer
        Dim value As Integer
        For i = 1 To 128
            value = dic.ByteNofInteger(TotalData(i), 3)
            If Ch1Signed Then value = dic.Unsign2Sign(8, value)
            Signal1(i - 1) = value
            value = dic.ByteNofInteger(TotalData(i), 2)
            If Ch2Signed Then value = dic.Unsign2Sign(8, value)
            Signal2(i - 1) = value
            value = dic.ByteNofInteger(TotalData(i), 1)
            If Ch3Signed Then value = dic.Unsign2Sign(8, value)
            Signal3(i - 1) = value
            value = dic.ByteNofInteger(TotalData(i), 0)
            If Ch4Signed Then value = dic.Unsign2Sign(8, value)
            Signal4(i - 1) = value

        Next
    End Sub

    ''' <summary>
    ''' The high word fills both channel 1 and channel 2, so they hold identical data, and
    ''' BitmapRedraw then leaves channel 2 out.
    ''' </summary>
    Private Sub DatAqcu16_8_8(ByVal TotalData() As Long, _
                              ByRef Signal1() As Integer, _
                              ByRef Signal2() As Integer, _
                              ByRef Signal3() As Integer, _
                              ByRef Signal4() As Integer, _
                              ByVal Ch1Signed As Boolean, _
                              ByVal Ch2Signed As Boolean, _
                              ByVal Ch3Signed As Boolean, _
                              ByVal Ch4Signed As Boolean)
        Dim i As Integer
        Dim value As Integer
        For i = 1 To 128
            value = dic.HighWordofInteger(TotalData(i))
            If Ch1Signed Then value = dic.Unsign2Sign(16, value)
            Signal1(i - 1) = value
            Signal2(i - 1) = value
            value = dic.ByteNofInteger(TotalData(i), 1)
            If Ch3Signed Then value = dic.Unsign2Sign(8, value)
            Signal3(i - 1) = value
            value = dic.ByteNofInteger(TotalData(i), 0)
            If Ch4Signed Then value = dic.Unsign2Sign(8, value)
            Signal4(i - 1) = value
        Next
    End Sub

    ''' <summary>
    ''' The low word fills both channel 3 and channel 4, and BitmapRedraw leaves channel 4 out.
    ''' </summary>
    Private Sub DatAqcu8_8_16(ByVal TotalData() As Long, _
                              ByRef Signal1() As Integer, _
                              ByRef Signal2() As Integer, _
                              ByRef Signal3() As Integer, _
                              ByRef Signal4() As Integer, _
                              ByVal Ch1Signed As Boolean, _
                              ByVal Ch2Signed As Boolean, _
                              ByVal Ch3Signed As Boolean, _
                              ByVal Ch4Signed As Boolean)
        Dim i As Integer
        Dim value As Integer
        For i = 1 To 128
            value = dic.ByteNofInteger(TotalData(i), 3)
            If Ch1Signed Then value = dic.Unsign2Sign(8, value)
            Signal1(i - 1) = value
            value = dic.ByteNofInteger(TotalData(i), 2)
            If Ch2Signed Then value = dic.Unsign2Sign(8, value)
            Signal2(i - 1) = value
            value = dic.LowWordofInteger(TotalData(i))
            If Ch3Signed Then value = dic.Unsign2Sign(16, value)
            Signal3(i - 1) = value
            Signal4(i - 1) = value
        Next
    End Sub

    ''' <summary>
    ''' The high word goes to channels 1 and 2 and the low word to channels 3 and 4, each converted
    ''' with width 16 when signed.
    ''' </summary>
    Private Sub DatAqcu16_16(ByVal TotalData() As Long, _
                             ByRef Signal1() As Integer, _
                             ByRef Signal2() As Integer, _
                             ByRef Signal3() As Integer, _
                             ByRef Signal4() As Integer, _
                             ByVal Ch1Signed As Boolean, _
                             ByVal Ch2Signed As Boolean, _
                             ByVal Ch3Signed As Boolean, _
                             ByVal Ch4Signed As Boolean)
        Dim i As Integer
        Dim value As Integer
        For i = 1 To 128
            value = dic.HighWordofInteger(TotalData(i))
            If Ch1Signed Then value = dic.Unsign2Sign(16, value)
            Signal1(i - 1) = value
            Signal2(i - 1) = value
            value = dic.LowWordofInteger(TotalData(i))
            If Ch3Signed Then value = dic.Unsign2Sign(16, value)
            Signal3(i - 1) = value
            Signal4(i - 1) = value
        Next
    End Sub

#End Region

#Region "FFT"
    ''' <summary>
    ''' Padding the 128 samples to 4096 points gives 32 times finer bin spacing than the record
    ''' alone.
    ''' </summary>
    Const N As Integer = 4096

    ''' <summary>
    ''' Arrays have N + 1 elements, but only indices 0 to N - 1 are filled and read.
    ''' </summary>
    Dim m_time(N) As Double
    Dim m_freq(N) As Double

    Dim m_sine_tab(N) As Double
    Dim m_cosine_tab(N) As Double

    ''' <summary>
    ''' One full period sampled at N points, so index (j * i) Mod N yields sin and cos of 2 * pi * j
    ''' * i / N.
    ''' </summary>
    Private Sub Init_Sine_Cosine_Table()

        Dim i As Integer
        Dim tmp As Double

        For i = 0 To N - 1

            tmp = 2.0 * Math.PI * i / CDbl(N)
            m_sine_tab(i) = Math.Sin(tmp)
            m_cosine_tab(i) = Math.Cos(tmp)

        Next
    End Sub

    ''' <summary>
    ''' A direct DFT of 2048 bins over 4096 points, about 8.4 million loop passes, which runs for
    ''' channel 1 on every SetSignalData.
    ''' </summary>
    Private Sub FrequenzAnalysis(ByVal data() As Integer)
        Dim i, j As Integer

        Dim real, imag, mean, tmp As Double

        ' prepare time vector
        For i = 0 To SCPLEN - 1
            m_time(i) = data(i)
        Next

        mean = 0.0
        For i = 0 To SCPLEN - 1
            mean = mean + m_time(i)
        Next
        ' The 128-sample mean fills the padding, which avoids a jump between the record and the
        ' padding when the signal has an offset.
        mean = mean / CDbl(128)

        For i = (SCPLEN) To N - 1
            m_time(i) = mean
        Next


        ' = spectrum calculation (single frequency DFT) =

        For i = 0 To (N \ 2) - 1
            real = 0.0
            imag = 0.0

            For j = 0 To N - 1
                ' j * i reaches at most 4095 * 2047, about 8.4 million, which fits in Integer; the
                ' magnitude uses both sums alike, so their names do not affect m_freq.
                real = real + m_time(j) * m_sine_tab((j * i) Mod N)
                imag = imag + m_time(j) * m_cosine_tab((j * i) Mod N)
            Next

            ' Scales both sums by 64 / 4096 = 1 / 64.
            real = real * (SCPLEN \ 2) / CDbl(N)
            imag = imag * (SCPLEN \ 2) / CDbl(N)

            ' generate normalized magnitude spectrum

            m_freq(i) = Math.Sqrt(real * real + imag * imag)

        Next

        ' For bin 0 the cosine sum is 4096 * mean, so the scaling gives 64 * mean, and dividing by
        ' 64 leaves the absolute mean.
        m_freq(0) = m_freq(0) / (SCPLEN \ 2)

    End Sub
#End Region

End Class
