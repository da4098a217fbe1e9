' Shows and edits a feedback-system configuration as a form page, backed by four byte objects in
' the local map: the operating mode at 65322, the feedback byte at 65285, the value at 272
' compared against &H33, and the IO init byte at 65280. ParamActive registers these objects.
' ParamUpdate reads them back, checks the radio buttons matching feedback bits 0-2, 5 and 6, and
' enables buttons according to the mode. Clicks made while PageActiveFlag is set rebuild and write
' the bytes and clear NeedNoReset; the next ParamUpdate returns that flag and then sets it back to
' True. FormatHTML decodes the same bytes from a memory map into an HTML report, overwriting the
' cached fields.
Partial Public Class ParamMotorFeedback

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Cached byte from 65285: bits 0-2 select the feedback system, and bits 5 and 6 hold the two
    ''' direction choices. ParamUpdate, the click handlers and FormatHTML all overwrite it.
    ''' </summary>
    Private Feedback As Integer
    ''' <summary>
    ''' Cached byte from 65322. When its low two bits equal 2, Resolver_2 and Sinusencoder_2 are
    ''' chosen instead of the buttons that share their feedback codes.
    ''' </summary>
    Private Betriebsart As Integer
    ''' <summary>
    ''' Cached value from 272. At &amp;H33 or more the direction group is enabled. It starts at zero
    ''' and keeps its old value when ParamUpdate finds the map invalid.
    ''' </summary>
    Private H8 As Integer
    ''' <summary>
    ''' Cached byte from 65280. The Encoder_2 and SinusEncoder_1 choices force its low bits.
    ''' </summary>
    Private InitIOM1 As Integer

    ''' <summary>
    ''' Registers four byte-sized objects at local indexes 1 to 4 before handing over to the base.
    ''' ParamUpdate and CreateFeedback use these same indexes, so any renumbering here must be
    ''' mirrored there.
    ''' </summary>
    Public Overrides Sub ParamActive()
        '------------------------------------------------------------
        '*            L O C A L    V A R I A B L E S                *
        '------------------------------------------------------------

        '------------------------------------------------------------
        '*                L O C A L    C O D E                      *
        '------------------------------------------------------------
        'Aktuellen Controller setzen
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 4)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 65322, C_NBMap.E_ObjSize.ND_BYTE)    'Betriebsart
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65285, C_NBMap.E_ObjSize.ND_BYTE)    'Feedback
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 272, C_NBMap.E_ObjSize.ND_BYTE)    'H8
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 65280, C_NBMap.E_ObjSize.ND_BYTE)    'Init IO M1
        MyBase.ParamActive()

    End Sub

    ''' <summary>
    ''' Refreshes the controls from the map, then returns NeedNoReset as it stood and sets it back
    ''' to True. A False caused by a click is therefore reported exactly once.
    ''' </summary>
    Public Overrides Function ParamUpdate() As Boolean
        '------------------------------------------------------------
        '*            L O C A L    V A R I A B L E S                *
        '------------------------------------------------------------
        Dim b_isSinusencoder As Boolean
        Dim i_Bit As Integer
        Dim b_retVal As Boolean

        '------------------------------------------------------------
        '*                L O C A L    C O D E                      *
        '------------------------------------------------------------

        'Map aktueller
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            Betriebsart = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            Feedback = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            H8 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            InitIOM1 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)

            ' Or 248 sets bits 3-7, so only bits 0-2 choose a case. Example: a feedback of &H45
            ' gives 253 and checks Sinusencoder_3.
            Select Case Feedback Or 248
                Case 248
                    ' Code 0 is shared by both resolver buttons, so the mode's low two bits decide
                    ' between them, as CreateFeedback sets them.
                    If (Betriebsart And 3) <> 2 Then
                        RB_Resolver_1.Checked = True
                    Else
                        RB_Resolver_2.Checked = True
                    End If
                Case 249
                    RB_Encoder_1.Checked = True
                Case 250
                    RB_Encoder_erweitert.Checked = True
                Case 251
                    RB_Encoder_2.Checked = True
                    ' Mask 5 tests bits 0 and 2. Unless bit 2 alone is set, bit 0 is cleared, bit
                    ' 2 is set, and the result is written back. Example: &H03 becomes &H06.
                    If (InitIOM1 And 5) <> &H4 Then
                        InitIOM1 = (InitIOM1 And &HFA) Or &H4
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, InitIOM1)
                    End If
                Case 252
                    ' When the mode's low bits are not 2, code 4 leaves no button newly checked.
                    If (Betriebsart And 3) = 2 Then
                        RB_Sinusencoder_2.Checked = True
                    End If
                Case 253
                    RB_Sinusencoder_3.Checked = True

                Case 254
                    RB_Sinusencoder_4.Checked = True

                Case 255
                    RB_SinusEncoder_1.Checked = True
                    ' Same rule as code 3, but applied over bits 0-2. Example: &H43 becomes &H44.
                    If (InitIOM1 And 7) <> &H4 Then
                        InitIOM1 = (InitIOM1 And &HF8) Or &H4
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, InitIOM1)
                    End If
            End Select

            'enable disable Encoder off
            Select Case Betriebsart
                ' These are &H8C, &H90 and &H94 with low bits 1 or 2, the modes whose low bits
                ' CreateFeedback rewrites; only here is Resolver_2 enabled. Encoder_1 and
                ' Encoder_erweitert keep their current enabled state in this case.
                Case 141, 142, 145, 146, 149, 150
                    RB_Resolver_1.Enabled = True
                    RB_Resolver_2.Enabled = True
                    RB_Encoder_2.Enabled = True
                    RB_SinusEncoder_1.Enabled = True
                    RB_Sinusencoder_2.Enabled = True
                    RB_Sinusencoder_3.Enabled = True
                    RB_Sinusencoder_4.Enabled = True
                ' Modes &H84 and &H88 allow only Resolver_1.
                Case 132, 136
                    RB_Resolver_1.Enabled = True
                    RB_Resolver_2.Enabled = False
                    RB_Encoder_1.Enabled = False
                    RB_Encoder_2.Enabled = False
                    RB_Encoder_erweitert.Enabled = False
                    RB_SinusEncoder_1.Enabled = False
                    RB_Sinusencoder_2.Enabled = False
                    RB_Sinusencoder_3.Enabled = False
                    RB_Sinusencoder_4.Enabled = False
                Case 255
                    RB_Resolver_1.Enabled = True
                    RB_Resolver_2.Enabled = False
                    RB_Encoder_2.Enabled = True
                    RB_SinusEncoder_1.Enabled = True
                    RB_Sinusencoder_2.Enabled = True
                    RB_Sinusencoder_3.Enabled = True
                    RB_Sinusencoder_4.Enabled = True
                Case Else

                    'speziefische Disable aufgrund Sinusbetriebsart
                    If (((Betriebsart And &H10) <> 0) Or ((Betriebsart And &H8) = 0) Or ((Betriebsart And &H4) <> 0)) Then
                        b_isSinusencoder = True
                    Else
                        b_isSinusencoder = False
                    End If


                    RB_Resolver_1.Enabled = True
                    RB_Resolver_2.Enabled = False
                    RB_Encoder_2.Enabled = b_isSinusencoder
                    RB_SinusEncoder_1.Enabled = b_isSinusencoder
                    RB_Sinusencoder_2.Enabled = False
                    RB_Sinusencoder_3.Enabled = b_isSinusencoder
                    RB_Sinusencoder_4.Enabled = b_isSinusencoder
            End Select

            'Drehzahl Richtug
            Select Case Feedback Or 223
                Case 223
                    RB_DZM_P.Checked = True
                Case 255
                    RB_DZM_N.Checked = True
            End Select

            'DEM
            Select Case Feedback Or 191
                Case 191
                    RB_DEM_P.Checked = True
                Case 255
                    RB_DEM_N.Checked = True
            End Select

        End If

        'Drehzahl Richtung wird erst ab Firmware ?? unterstuezt --> H8
        If (H8 >= &H33) Then
            ' This runs even when the map was invalid, and then uses H8 from an earlier update, or
            ' zero if there was none.
            GroupBox2.Enabled = True
        Else
            GroupBox2.Enabled = False
        End If

        b_retVal = NeedNoReset
        NeedNoReset = True
        Return b_retVal
    End Function

    ''' <summary>
    ''' Turns the checked feedback button into the low three bits of Feedback, adjusts InitIOM1 and
    ''' the mode's low bits to match, writes indexes 2, 4 and 1, and clears NeedNoReset. It relies
    ''' on Feedback, Betriebsart and InitIOM1 still holding values from the last ParamUpdate or
    ''' FormatHTML.
    ''' </summary>
    Private Sub CreateFeedback()
        '------------------------------------------------------------
        '*            L O C A L    V A R I A B L E S                *
        '------------------------------------------------------------
        Dim byteContent As Integer
        Dim radioButtonChecked As String
        Dim objEnumerator As IEnumerator
        Dim radioButton As RadioButton
        Dim i_mask As Integer
        Dim loopCn As Integer

        '------------------------------------------------------------
        '*                L O C A L    C O D E                      *
        '------------------------------------------------------------
        'Radio Button aktive finden
        'Get the enumerator
        objEnumerator = GB_Rückmeldesystem.Controls.GetEnumerator()
        objEnumerator.Reset()
        byteContent = 0
        radioButtonChecked = "RB_Resolver_1"    'default

        ' Every control in the group must be a RadioButton, since CType throws for anything else.
        ' If several are checked the last one wins; if none is, Resolver_1 stays as the default.
        For loopCn = 0 To GB_Rückmeldesystem.Controls.Count - 1
            objEnumerator.MoveNext()
            radioButton = CType(objEnumerator.Current, RadioButton)
            If radioButton.Checked = True Then
                radioButtonChecked = radioButton.Name
            End If

        Next loopCn

        'Find Byte Content
        Select Case radioButtonChecked
            Case "RB_Resolver_1"
                byteContent = &H0
            ' Resolver_2 writes the same code 0 as Resolver_1; the difference goes into the mode's
            ' low bits below.
            Case "RB_Resolver_2"
                byteContent = &H0
            Case "RB_Encoder_1"
                byteContent = &H1
            Case "RB_Encoder_2"
                byteContent = &H3
                ' Clears bits 0 and 2 and sets bit 2, the state ParamUpdate enforces for code 3.
                ' Example: &H07 becomes &H06.
                InitIOM1 = (InitIOM1 And &HFA) Or &H4
            Case "RB_SinusEncoder_1"
                byteContent = &H7
                ' Sets the low three bits to 100. Example: &H47 becomes &H44.
                InitIOM1 = (InitIOM1 And &HF8) Or &H4
            Case "RB_Sinusencoder_2"
                byteContent = &H4
            Case "RB_Sinusencoder_3"
                byteContent = &H5
            Case "RB_Sinusencoder_4"
                byteContent = &H6
            Case "RB_Encoder_erweitert"
                byteContent = &H2

        End Select

        ' Keeps bits 3-7, including both direction bits, and replaces bits 0-2. Example: &H43 with
        ' Sinusencoder_3 becomes &H40 + 5 = &H45.
        i_mask = Feedback And &HF8
        'Mask Feedback
        Feedback = i_mask + byteContent
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, Feedback)
        ' Written even when no case above changed it.
        Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, InitIOM1)

        'Set Betriebsart Resolver
        Select Case Betriebsart And &HFC
            ' Only modes whose bits 2-7 are &H8C, &H90 or &H94 get new low bits: 2 for Resolver_2
            ' or Sinusencoder_2, otherwise 1. Example: &H8D with Resolver_2 becomes &H8E. Any
            ' other mode is written back unchanged.
            Case &H8C ' 1000 1100 not 0000 0011
                If radioButtonChecked = "RB_Resolver_2" Or radioButtonChecked = "RB_Sinusencoder_2" Then
                    Betriebsart = (Betriebsart And &HFC) Or &H2
                Else
                    Betriebsart = (Betriebsart And &HFC) Or &H1
                End If
            Case &H90
                If radioButtonChecked = "RB_Resolver_2" Or radioButtonChecked = "RB_Sinusencoder_2" Then
                    Betriebsart = (Betriebsart And &HFC) Or &H2
                Else
                    Betriebsart = (Betriebsart And &HFC) Or &H1
                End If

            Case &H94
                If radioButtonChecked = "RB_Resolver_2" Or radioButtonChecked = "RB_Sinusencoder_2" Then
                    Betriebsart = (Betriebsart And &HFC) Or &H2
                Else
                    Betriebsart = (Betriebsart And &HFC) Or &H1
                End If
        End Select

        Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, Betriebsart)
        NeedNoReset = False
        Exit Sub
    End Sub

    ''' <summary>
    ''' Each feedback button's Click runs CreateFeedback only while PageActiveFlag is set; the
    ''' handlers below differ only in the button they handle.
    ''' </summary>
    Private Sub RB_Resolver_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Resolver_1.Click
        'Change Value
        If PageActiveFlag Then
            CreateFeedback()
        End If
    End Sub

    Private Sub RB_Resolver_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Resolver_2.Click
        'Change value
        If PageActiveFlag Then
            CreateFeedback()
        End If
    End Sub

    Private Sub RB_Encoder_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Encoder_1.Click
        'Change Value
        If PageActiveFlag Then
            CreateFeedback()
        End If
    End Sub

    Private Sub RB_Encoder_erweitert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Encoder_erweitert.Click
        'Change Value
        If PageActiveFlag Then
            CreateFeedback()
        End If
    End Sub

    Private Sub RB_Encoder_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Encoder_2.Click
        'Change Value
        If PageActiveFlag Then
            CreateFeedback()
        End If
    End Sub

    Private Sub RB_SinusEncoder_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_SinusEncoder_1.Click
        'Change Value
        If PageActiveFlag Then
            CreateFeedback()
        End If
    End Sub

    Private Sub RB_Sinusencoder_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Sinusencoder_2.Click
        'Change Value
        If PageActiveFlag Then
            CreateFeedback()
        End If
    End Sub

    Private Sub RB_Sinusencoder_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Sinusencoder_3.Click
        'Change Value
        If PageActiveFlag Then
            CreateFeedback()
        End If
    End Sub

    Private Sub RB_Sinusencoder_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Sinusencoder_4.Click
        'Change Value
        If PageActiveFlag Then
            CreateFeedback()
        End If
    End Sub

    Private Sub RB_DEM_P_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_DEM_P.Click
        'Change Value
        If PageActiveFlag Then
            NeedNoReset = False
            ' Bit 6 is flipped only when it is set, so this button always leaves it clear;
            ' otherwise the value is written back unchanged. The Feedback field keeps the
            ' written value, so a further click before the next update builds on it.
            Select Case Feedback Or 191
                Case 255
                    Feedback = Feedback Xor &H40
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, Feedback)
                Case Else
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, Feedback)
            End Select

        End If
    End Sub

    ''' <summary>
    ''' Sets bit 6 when it is clear and otherwise rewrites Feedback unchanged, mirroring the DEM_P
    ''' handler; no other bit changes. Example: &amp;H05 becomes &amp;H45.
    ''' </summary>
    Private Sub RB_DEM_N_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_DEM_N.Click
        'Change Value
        If PageActiveFlag Then
            NeedNoReset = False
            Select Case Feedback Or 191
                Case 191
                    Feedback = Feedback Xor &H40
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, Feedback)
                Case Else
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, Feedback)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Clears bit 5 if it is set, so &amp;H25 becomes &amp;H05; a clear bit is just written back.
    ''' </summary>
    Private Sub RB_DZM_P_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_DZM_P.Click
        'Change Value
        If PageActiveFlag Then
            NeedNoReset = False
            Select Case Feedback Or 223
                Case 255
                    Feedback = Feedback Xor &H20
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, Feedback)
                Case Else
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, Feedback)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Sets bit 5 if it is clear, so &amp;H05 becomes &amp;H25; a set bit is just written back.
    ''' </summary>
    Private Sub RB_DZM_N_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_DZM_N.Click
        'Change Value
        If PageActiveFlag Then
            NeedNoReset = False
            Select Case Feedback Or 223
                Case 223
                    Feedback = Feedback Xor &H20
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, Feedback)
                Case Else
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, Feedback)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Writes an HTML section from MemMap rather than the local map. It writes a table header, a
    ''' row each for the mode and feedback bytes with name, hex address and binary content, then
    ''' text lines naming the chosen options in a spanning cell. It overwrites the three cached
    ''' fields and may check a direction button, so a later click handler builds on the reported
    ''' values. Returns True on every path shown.
    ''' </summary>
    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean
        'Path in HTML

        Dim iDummy As Integer
        Dim H8Map, Obj1, F1 As ND30Cfg.C_ND30MemoryMap.T_MemoryMap
        Dim iD_P, iD_N, iZ_P, iZ_N As Integer

        ' The 272 object is read here as a word, and the Dic.ByteNofInteger result for byte 1
        ' serves as H8, unlike the byte registered in ParamActive.
        H8Map = MemMap.getMapContent(&H110, C_NBMap.E_ObjSize.ND_WORD)
        Obj1 = MemMap.getMapContent(&HFF2A, C_NBMap.E_ObjSize.ND_BYTE)
        F1 = MemMap.getMapContent(&HFF05, C_NBMap.E_ObjSize.ND_BYTE)

        rFile.WriteLine("<h3>" & getTitle() & "</h3>")
        rFile.WriteLine("<table border=1 cellpadding=5>")
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<th>Register<th>Address<th>Value")
        'default value and address
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & Obj1.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, Obj1.iAddr))
        rFile.WriteLine("<td>B'" & Dic.Int2Bin(8, Obj1.iContent))
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & F1.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, F1.iAddr))
        rFile.WriteLine("<td>B'" & Dic.Int2Bin(8, F1.iContent))

        rFile.WriteLine("<tr><td colspan=3>")
        Betriebsart = Obj1.iContent
        Feedback = F1.iContent
        H8 = Dic.ByteNofInteger(H8Map.iContent, 1)

        ' Same decoding as in ParamUpdate; code 4 with mode low bits other than 2 writes no line.
        Select Case Feedback Or &HF8
            Case &HF8 '248
                If (Betriebsart And 3) <> 2 Then
                    rFile.WriteLine("<p>" & Me.GB_Rückmeldesystem.Text & " : " & Me.RB_Resolver_1.Text & " </p>")
                Else
                    rFile.WriteLine("<p>" & Me.GB_Rückmeldesystem.Text & " : " & Me.RB_Resolver_2.Text & " </p>")
                End If
            Case &HF9 '249
                rFile.WriteLine("<p>" & Me.GB_Rückmeldesystem.Text & " : " & Me.RB_Encoder_1.Text & " </p>")
            Case &HFA '250
                rFile.WriteLine("<p>" & Me.GB_Rückmeldesystem.Text & " : " & Me.RB_Encoder_erweitert.Text & " </p>")
            Case &HFB '251
                rFile.WriteLine("<p>" & Me.GB_Rückmeldesystem.Text & " : " & Me.RB_Encoder_2.Text & " </p>")
            Case &HFC '252
                If (Betriebsart And 3) = 2 Then
                    rFile.WriteLine("<p>" & Me.GB_Rückmeldesystem.Text & " : " & Me.RB_Sinusencoder_2.Text & " </p>")
                End If
            Case &HFD '253
                rFile.WriteLine("<p>" & Me.GB_Rückmeldesystem.Text & " : " & Me.RB_Sinusencoder_3.Text & " </p>")
            Case &HFE '254
                rFile.WriteLine("<p>" & Me.GB_Rückmeldesystem.Text & " : " & Me.RB_Sinusencoder_4.Text & " </p>")
            Case &HFF '255
                rFile.WriteLine("<p>" & Me.GB_Rückmeldesystem.Text & " : " & Me.RB_SinusEncoder_1.Text & " </p>")
        End Select


        Select Case Feedback Or &HBF
            Case &HBF
                rFile.WriteLine("<p>" & Me.L_Direction1.Text & " : " & Me.RB_DEM_P.Text & " </p>")
            Case &HFF
                rFile.WriteLine("<p>" & Me.L_Direction1.Text & " : " & Me.RB_DEM_N.Text & " </p>")
        End Select

        ' 51 is &H33, the same threshold that enables the direction group on the form.
        If (H8 >= 51) Then
            'Drehzahl Richtung wird erst ab Firmware ?? unterstuezt --> H8

            Select Case Feedback Or &HDF
                Case &HDF
                    ' Besides writing the report, this checks the form's button.
                    RB_DZM_P.Checked = True
                    rFile.WriteLine("<p>" & Me.L_Direction2.Text & " : " & Me.RB_DZM_P.Text & " </p>")
                Case &HFF
                    RB_DZM_N.Checked = True
                    rFile.WriteLine("<p>" & Me.L_Direction2.Text & " : " & Me.RB_DZM_N.Text & " </p>")
            End Select

        Else
            rFile.WriteLine("<p>" & Me.L_Direction2.Text & " is not supported in this firmware version. </p>")
        End If

        rFile.WriteLine("<p></p>")
        rFile.WriteLine("</table>")

        Return True
    End Function
End Class
