' Enables the settings group on the Hall encoder page and writes its report section only when the
' Feedback and Betriebsart bytes pass one test. ParamUpdate and FormatHTML both apply that test
' before deferring to the base class.
Imports System.IO

Public Class ParamIODigitalEncoder
    Inherits ParamDigitalEncoderHall

#Region "MEMBERS & PROPERTIES"
#End Region
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

    End Sub


#Region "UPDATED"
    Public Overrides Function ParamUpdate() As Boolean

        ' Enabled only when the low three bits of Feedback are clear, the low two bits of
        ' Betriebsart are not binary 10, and Betriebsart is not 136. For example, Betriebsart 6
        ' gives 6 And 3 = 2 and disables the group, while 136 passes the bit test (136 And 3 = 0)
        ' and needs its own check.
        If ((Me.Feedback And 7) = 0) And ((Me.Betriebsart And 3) <> 2) And (Me.Betriebsart <> 136) Then
            Me.GB_Einstellung.Enabled = True
        Else
            Me.GB_Einstellung.Enabled = False
        End If


        Return MyBase.ParamUpdate()

    End Function
#End Region
#Region "FormatHTML"
    Public Overrides Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As ND30Cfg.C_ND30MemoryMap) As Boolean

        Dim iBetriebsart As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(65322, C_NBMap.E_ObjSize.ND_BYTE)
        Dim iFeedback As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(65285, C_NBMap.E_ObjSize.ND_BYTE)

        rFile.WriteLine("<h3>" & Me.getTitle() & "</h3>")

        ' The page's Feedback and Betriebsart are overwritten with the bytes from the memory map
        ' being reported.
        Me.Feedback = iFeedback.iContent
        Me.Betriebsart = iBetriebsart.iContent

        If ((Me.Feedback And 7) = 0) And ((Me.Betriebsart And 3) <> 2) And (Me.Betriebsart <> 136) Then

            rFile.WriteLine("<table border=1 cellpadding=5>")
            rFile.WriteLine("<tr>")
            rFile.WriteLine("<th>Register<th>Address<th>Value")

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & iFeedback.sName)
            rFile.WriteLine("<td>0x" & MyBase.Dic.Int2Hex(16, iFeedback.iAddr))
            rFile.WriteLine("<td>B'" & MyBase.Dic.Int2Bin(8, iFeedback.iContent))

            rFile.WriteLine("<tr>")
            rFile.WriteLine("<td>" & iBetriebsart.sName)
            rFile.WriteLine("<td>0x" & MyBase.Dic.Int2Hex(16, iBetriebsart.iAddr))
            rFile.WriteLine("<td>B'" & MyBase.Dic.Int2Bin(8, iBetriebsart.iContent))

            ' The base class adds its own rows inside the same table before the table is closed.
            Me.FormatHTML_part(rFile, MemMap)

            rFile.WriteLine("<p></p>")
            rFile.WriteLine("</table>")

        Else
            rFile.WriteLine("<p>-</p>")
        End If

        Return True

    End Function

#End Region



End Class
