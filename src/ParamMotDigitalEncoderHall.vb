''' <summary>
''' Shows the digital encoder/Hall settings only for certain feedback and operating-mode
''' combinations, both on screen and in an HTML export. ParamUpdate enables the settings box from
''' the Feedback and Betriebsart fields, while FormatHTML first reloads both fields from the memory
''' map and then applies the same test.
''' </summary>
Public Class ParamMotDigitalEncoderHall
    Inherits ND30Cfg.ParamDigitalEncoderHall

    Public Sub New(ByRef d As ND30Cfg.C_Dictionary, ByRef m As ND30Cfg.C_NBMap)
        MyBase.New(d, m)

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        'Geben Sie jegliche Initialisierungen NACH dem InitializeComponent()-Aufruf ein.

    End Sub


    Public Overrides Function ParamUpdate() As Boolean
        ' Enabled when Feedback And 7 is 1, 2 or 3. For example, 6 has bit value 4 set, and the
        ' second test then fails too, because Feedback And 7 is nonzero.
        If ((Feedback And 7) <> 0 And (Feedback And 4) = 0) Then
            GB_Einstellung.Enabled = True
        ElseIf ((Betriebsart And 3) = 2 And (Feedback And 7) = 0) Then
            GB_Einstellung.Enabled = True
        Else
            GB_Einstellung.Enabled = False

        End If


        Return MyBase.ParamUpdate()

    End Function

    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean

        Dim einrichtbetr As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(65322, C_NBMap.E_ObjSize.ND_BYTE)   'Einrichtbetrieb
        Dim feedbackautoset As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(65285, C_NBMap.E_ObjSize.ND_BYTE)

        'Header
        rFile.WriteLine("<h3>" & getTitle() & "</h3>")

        ' Overwrites the fields ParamUpdate reads, so later updates test these memory-map values.
        Feedback = feedbackautoset.iContent
        Betriebsart = einrichtbetr.iContent


        ' Mirrors the enable test in ParamUpdate, so both must be changed together.
        If ((Feedback And 7) <> 0 And (Feedback And 4) = 0) Then
        ElseIf ((Betriebsart And 3) = 2 And (Feedback And 7) = 0) Then
        Else
            rFile.WriteLine("<p>-</p>")
            Return True
        End If


        'Table
        rFile.WriteLine("<table border=1 cellpadding=5>")
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<th>Register<th>Address<th>Value")

        'ID
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & feedbackautoset.sName)
        rFile.WriteLine("<td>0x" & C_ParamPage.Dic.Int2Hex(16, feedbackautoset.iAddr))
        rFile.WriteLine("<td>B'" & C_ParamPage.Dic.Int2Bin(8, feedbackautoset.iContent) & "")
        ' FormatHTML_part writes further rows after the feedback register row.
        FormatHTML_part(rFile, MemMap)
        rFile.WriteLine("<p></p>")
        rFile.WriteLine("</table>")

        Return True

    End Function


End Class
