''' <summary>
''' A parameter page that binds four local word-sized map objects and shows them as limit, current
''' and maximum readings in degrees. The limit in object 1 is placed on a track bar through a
''' piecewise-linear scale held in TB_ValLimits: three linear segments and a final stop. Scrolling
''' the bar applies the inverse scale and writes object 1 back, and the reset button writes 0 to
''' object 4. The constructor calls ParamInit after InitializeComponent, so the table is filled
''' before any update or scroll uses it. FormatHTML rebuilds the limit text from a memory-map
''' snapshot instead of the live map.
''' </summary>
Public Class ParamLimitiationTrackingError

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        'Dieser Aufruf ist für den Windows Form Designer erforderlich.
        InitializeComponent()

        Call ParamInit()
    End Sub

    Public Overrides Sub ParamActive()

        ' The index count is set before objects 1 to 4 are registered. The base ParamActive runs
        ' only after registration, so activation already sees all four objects.
        Me.Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 4)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 65324, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65386, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 65384, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 65138, C_NBMap.E_ObjSize.ND_WORD)

        MyBase.ParamActive()
    End Sub

    ''' <summary>
    ''' Index 0 is never used. Indexes 1 to 4 are the segment boundaries on the track bar (0, 255,
    ''' 308, 425), so the segments are 255, 53 and 117 steps wide. Index 5 (426) is the single stop
    ''' for the top range.
    ''' </summary>
    Private TB_ValLimits(5) As Integer

    Private Sub ParamInit()
        TB_ValLimits(1) = 0
        TB_ValLimits(2) = 255
        TB_ValLimits(3) = 308
        TB_ValLimits(4) = 425
        TB_ValLimits(5) = 426
    End Sub


    Public Overrides Function ParamUpdate() As Boolean
        Dim Ul, FB, CS As Integer
        Dim Wmin, Wmax As Double
        Dim idy, GdMaxIndex As Integer
        Dim LSB, GdValue, GdValueMax, GValue As Double

        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then

            GdMaxIndex = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            CS = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            FB = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            ' A value below 0 matches no case. In that case idy keeps its default 0 and the limit
            ' label keeps its old text.
            Select Case GdMaxIndex
                Case 0 To 255
                    LSB = 255.0
                    Wmax = TB_ValLimits(2) - TB_ValLimits(1)
                    Wmin = TB_ValLimits(1)
                    ' The first segment is the identity. For example, 128 gives idy 128, and the
                    ' label shows 128*359/255 = "180.2 °".
                    idy = CInt(Wmin + (GdMaxIndex * Wmax) / LSB)
                    GdValue = 0                             'jetzt Anzeige der Schleppfehler..
                    GdValueMax = (GdMaxIndex * 359) / 255.0          'Wertebereich für Anzeige
                    LB_MaxZulSchleppfehler.Text = GdValueMax.ToString("000.0") & " °"

                Case 256 To 2559
                    LSB = 2304.0
                    Wmax = TB_ValLimits(3) - TB_ValLimits(2)
                    Wmin = TB_ValLimits(2)
                    ' Raw 256 to 2559 is compressed into 53 steps. For example, 1000 gives 255 +
                    ' 745*53/2304 = 272.14, so idy is 272. The label shows 1000\256 = 3 and (1000
                    ' Mod 256)*360/256 = 326.25, giving "3 # 326.3 °".
                    idy = CInt(Wmin + ((GdMaxIndex - 255) * Wmax) / LSB)
                    GdValue = GdMaxIndex \ 256 '                Ganzzahliger anteil
                    GdValueMax = ((GdMaxIndex Mod 256) * 360) / 256.0 'Wertebereich für Anzeige
                    LB_MaxZulSchleppfehler.Text = GdValue.ToString("0") & " # " & GdValueMax.ToString("000.0") & " °"

                Case 2560 To 32767
                    LSB = 30208.0
                    Wmax = TB_ValLimits(4) - TB_ValLimits(3)
                    Wmin = TB_ValLimits(3)
                    ' For example, 10000 gives 308 + 7441*117/30208 = 336.82, so idy is 337, and
                    ' the label shows "39 #". The top of the range, 32767, lands exactly on 425.
                    idy = CInt(Wmin + ((GdMaxIndex - 2559) * Wmax) / LSB)
                    GdValue = GdMaxIndex \ 256 '                Ganzzahliger anteil
                    GdValueMax = ((GdMaxIndex Mod 256) * 360) / 256.0 'Wertebereich für Anzeige
                    LB_MaxZulSchleppfehler.Text = GdValue.ToString("0") & " #"


                ' Every raw value from 32768 upward goes to the stop at 426 and shows "-".
                Case 32768 To 65535
                    Wmin = TB_ValLimits(4)
                    idy = TB_ValLimits(5)
                    LB_MaxZulSchleppfehler.Text = "-"


            End Select
            ' The bar range is reset from the table on every update. idy is then clamped into that
            ' range before it is assigned to Value.
            Track_Schleppf.Minimum = TB_ValLimits(1)
            Track_Schleppf.Maximum = TB_ValLimits(5)
            If (idy < Track_Schleppf.Minimum) Or (idy > Track_Schleppf.Maximum) Then
                If idy > Track_Schleppf.Maximum Then
                    Track_Schleppf.Value = Track_Schleppf.Maximum
                Else
                    Track_Schleppf.Value = Track_Schleppf.Minimum
                End If
            Else
                Track_Schleppf.Value = idy
            End If
            ' The full 16-bit range maps to 360°. For example, FB 16384 gives 90.001 °. CS is
            ' shown unscaled in front of it.
            GdValue = (FB * 360) / 65535.0
            LB_AktSchleppfehlerU.Text = CS.ToString & " #   " & GdValue.ToString("0.000") & " °"

            Ul = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            GValue = (Ul * 360) / 65535.0
            LB_MaxSchleppFehler.Text = GValue.ToString("0.000") & " °"
        Else

            ' When the map is invalid, only the labels are blanked. The track bar keeps its last
            ' position, and the function still returns True.
            LB_MaxZulSchleppfehler.Text = "--"
            LB_MaxSchleppFehler.Text = "--"
            LB_AktSchleppfehlerU.Text = "--"
        End If
        Return True
    End Function


    'Track Schleppfehler

    Private Sub Track_Schleppf_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles Track_Schleppf.Scroll
        Dim LSB, W, Y As Double
        Dim NewValue As Integer
        Dim Ident As Integer

        ' Changes are written only while the page is active.
        If PageActiveFlag Then
            Ident = Track_Schleppf.Value
            Select Case Ident
                Case TB_ValLimits(1) To TB_ValLimits(2)
                    NewValue = Ident
                Case TB_ValLimits(2) + 1 To TB_ValLimits(3)
                    LSB = 2304.0
                    W = TB_ValLimits(3) - TB_ValLimits(2)
                    Y = TB_ValLimits(2)
                    ' This is the inverse of the second segment. Track 272 gives 255 +
                    ' CInt(17*2304/53) = 994, not the 1000 it came from, because one bar step
                    ' covers about 43 raw counts.
                    NewValue = 255 + CInt((Ident - Y) * LSB / W)

                Case TB_ValLimits(3) + 1 To TB_ValLimits(4)
                    LSB = 30208.0
                    W = TB_ValLimits(4) - TB_ValLimits(3)
                    Y = TB_ValLimits(3)
                    ' Track 337 gives 2559 + CInt(29*30208/117) = 2559 + 7487 = 10046.
                    NewValue = 2559 + CInt((Ident - Y) * LSB / W)

                ' The stop maps to 32768, the lowest raw value that ParamUpdate shows as "-". A
                ' bar value outside all cases leaves NewValue at 0, and that 0 is written.
                Case TB_ValLimits(5)
                    NewValue = 32768
            End Select
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, NewValue)
        End If

    End Sub

    Private Sub BN_ResetSchleppfehler_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BN_ResetSchleppfehler.Click
        If PageActiveFlag Then
            ' Zeroing object 4 clears the value that ParamUpdate shows in LB_MaxSchleppFehler.
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, 0)
        End If
    End Sub


    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean
        Dim Wmin, Wmax As Double
        Dim idy, GdValue, GdMaxIndex As Integer
        Dim LSB, GdValueMax As Double
        Dim sValue As String
        Dim mapShowData As C_ND30MemoryMap.T_MemoryMap

        ' Address 65324 is the same word registered as local object 1, so the report describes the
        ' limit value.
        mapShowData = MemMap.getMapContent(65324, C_NBMap.E_ObjSize.ND_WORD)
        rFile.WriteLine("<h3>" & getTitle() & "</h3>")
        rFile.WriteLine("<table border=1 cellpadding=5>")
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<th>Register<th>Address<th>Value")
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & mapShowData.sName)
        rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, _
                         mapShowData.iAddr))
        rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, _
                         mapShowData.iContent))

        rFile.WriteLine("<tr><td colspan=3>")
        GdMaxIndex = mapShowData.iContent
        ' This uses the same ranges and conversions as ParamUpdate but writes "rot" and "deg".
        ' Contents outside 0 to 65535 fall to Case Else and print "???".
        Select Case GdMaxIndex
            Case 0 To 255
                LSB = 255.0
                Wmax = TB_ValLimits(2) - TB_ValLimits(1)
                Wmin = TB_ValLimits(1)
                idy = CInt(Wmin + (GdMaxIndex * Wmax) / LSB)
                GdValue = 0                             'jetzt Anzeige der Schleppfehler..
                GdValueMax = (GdMaxIndex * 359) / 255.0          'Wertebereich für Anzeige
                sValue = GdValueMax.ToString("000.0") & " deg"

            Case 256 To 2559
                LSB = 2304.0
                Wmax = TB_ValLimits(3) - TB_ValLimits(2)
                Wmin = TB_ValLimits(2)
                idy = CInt(Wmin + ((GdMaxIndex - 255) * Wmax) / LSB)
                GdValue = GdMaxIndex \ 256 '                Ganzzahliger anteil
                GdValueMax = ((GdMaxIndex Mod 256) * 360) / 256.0 'Wertebereich für Anzeige
                sValue = GdValue.ToString("0") & " rot " & GdValueMax.ToString("000.0") & " deg"
            Case 2560 To 32767
                LSB = 30208.0
                Wmax = TB_ValLimits(4) - TB_ValLimits(3)
                Wmin = TB_ValLimits(3)
                idy = CInt(Wmin + ((GdMaxIndex - 2559) * Wmax) / LSB)
                GdValue = GdMaxIndex \ 256 '                Ganzzahliger anteil
                GdValueMax = ((GdMaxIndex Mod 256) * 360) / 256.0 'Wertebereich für Anzeige
                sValue = GdValue.ToString("0") & " rot"

            Case 32768 To 65535
                Wmin = TB_ValLimits(4)
                idy = TB_ValLimits(5)
                sValue = "-"
            Case Else
                sValue = "???"
        End Select
        ' The caption is taken from the page's LB_maxSchlepp label text. The paragraphs are
        ' written before the closing table tag.
        rFile.WriteLine("<p>" & Me.LB_maxSchlepp.Text & " : " & sValue & " </p>")
        rFile.WriteLine("<p></p>")
        rFile.WriteLine("</table>")
        Return True
    End Function


End Class
