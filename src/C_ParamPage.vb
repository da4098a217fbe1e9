Imports System.Windows.Forms
Imports System.Data
Partial Public Class C_ParamPage

    ''' <summary>
    ''' Shared by every page, so each constructor call replaces the dictionary for all instances,
    ''' and the parameterless one clears it for all of them.
    ''' </summary>
    Protected Shared Dic As C_Dictionary
    Protected Map As C_NBMap

    ' The following flag shows if the page must to be updated in the device before leaving it
    Protected NeedNoReset As Boolean = True
    Protected PageActiveFlag As Boolean
    Protected PageNameForRec As String

    ' The following Image index is used for the Tree-view
    Public ImageIndex As Integer = 2
    Public VisibleAbUserLevel As Integer = 0

    ' Data routines for each Page:
    '=============================

    ' Returns the title of the page in the TreeView.
    Public Overridable Function getTitle() As String
        ' Only direct child controls are searched, so a label placed inside a panel is not found.
        For Each c As Control In Me.Controls
            If c.Name = "LB_PageName" Then
                ' The clipboard report reads this field, so getTitle must run before Copy for the
                ' page name to appear there.
                PageNameForRec = c.Text
                Return c.Text
            End If
        Next
        PageNameForRec = "??? / ???"
        Return "??? / ???"
    End Function

    ' This function returns True if parameters has to be
    ' updated otherwise returns False
    Public Overridable Function ParamUpdate() As Boolean
        ' The stored flag is returned once and then reset to True, so a page that sets it False is
        ' reported as not needing an update on one call only.
        ParamUpdate = NeedNoReset
        NeedNoReset = True
    End Function

    ' This function shall prepare the page for showing up.
    Public Overridable Sub ParamActive()
        PageActiveFlag = True
    End Sub

    ' This function shall prepare a page for leaving.
    Public Overridable Sub ParamDeactive()
        PageActiveFlag = False
        ' A maximum index of -1 marks the local area as empty, and the report then prints "No
        ' Local data".
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, -1)
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
    End Sub

    ' It returns True while the page is active,
    ' otherwise it returns False
    Public Function isActive() As Boolean
        Return PageActiveFlag
    End Function

    ' Executes the actual command
    Public Overridable Function ParamDo(ByVal iCmd As Integer, Optional ByVal iParam As Integer = 0) As Integer
        ' The base page ignores the command and always returns 0.
        ParamDo = 0
    End Function

    ' This routine puts all register content into the global Clipboard
    Public Overridable Function Copy() As Boolean
        Dim oClipBoard As New DataObject
        Dim sData As String
        ' Get the text report returned from ExportDataToString().
        sData = ExportDataToString()
        ' Specify the data to save in the object as text.
        oClipBoard.SetData(DataFormats.Text, True, sData)
        ' Save the object to the Windows Clipboard.
        Clipboard.SetDataObject(oClipBoard)
        Return True
    End Function

    ' This routine generates a text-string of all register content in the actual page:
    Private Function ExportDataToString() As String
        Dim index As Integer
        Dim AddrReg As Integer
        Dim value As Integer
        Dim RegDef As C_Dictionary.RegisterDefinition
        Dim sTmp As String = String.Empty
        Dim sReg, sValue, sDT As String
        Dim tab As String = ControlChars.Tab
        Dim cr As String = ControlChars.CrLf  ' CR/LF
        sValue = ""

        sTmp = "Example Devices Ltd (c)" & cr
        sTmp &= "Recorded on:  " & Date.Today.ToLongDateString() & "  " & TimeString & cr
        sTmp &= "Page Name :    " & PageNameForRec & cr
        sTmp &= cr
        If (Map.getMaxIndex(C_NBMap.E_MainIndex.LOCAL) = -1) Then
            sTmp &= "No Local data" & cr
        Else
            ' If the map data is not valid, only the error line is written and no register rows
            ' follow.
            If Map.isValid(C_NBMap.E_MainIndex.LOCAL) = True Then
                sTmp &= "No." & tab & "Parameter" & tab & "Value [Hex]" & tab & "Type" & tab & "Value(Type)" & cr

                ' Indices run from 1 up to and including the maximum index.
                For index = 1 To Map.getMaxIndex(C_NBMap.E_MainIndex.LOCAL)
                    AddrReg = Map.getAddr(C_NBMap.E_MainIndex.LOCAL, index)
                    RegDef = Dic.RegisterByAddress(AddrReg, C_Dictionary.E_AccessLevel.REG_PUBLIC, C_Dictionary.E_AccessType.READ_POSSIBLE)
                    sReg = RegDef.Name
                    value = Map.getData(C_NBMap.E_MainIndex.LOCAL, index)
                    Select Case RegDef.Type
                        Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.BIT16
                            sDT = "bin"
                        Case C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.SIGNED16, _
                                                    C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.UNSIGNED16
                            sDT = "dez"
                        Case C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.HEX16, C_Dictionary.E_DataType.HEX32
                            sDT = "hex"
                        Case C_Dictionary.E_DataType.DEGREE8, C_Dictionary.E_DataType.DEGREE12, C_Dictionary.E_DataType.DEGREE16
                            sDT = " °"
                        Case Else
                            sDT = "---"
                    End Select
                    Select Case RegDef.Type
                        Case C_Dictionary.E_DataType.HEX8
                            Dic.Int2Hex(8, value, sValue)
                            sValue = "0x" & sValue

                        Case C_Dictionary.E_DataType.HEX16
                            Dic.Int2Hex(16, value, sValue)
                            sValue = "0x" & sValue

                        Case C_Dictionary.E_DataType.HEX32
                            Dic.Int2Hex(32, value, sValue)
                            sValue = "0x" & sValue

                        Case C_Dictionary.E_DataType.BIT8
                            Dic.Int2Bin(8, value, sValue)
                            sValue = "b " & sValue

                        Case C_Dictionary.E_DataType.BIT16
                            Dic.Int2Bin(16, value, sValue)
                            sValue = "b " & sValue

                        Case C_Dictionary.E_DataType.DEGREE8
                            Dic.Int2Degree(8, value, sValue)

                        Case C_Dictionary.E_DataType.DEGREE12
                            Dic.Int2Degree(12, value, sValue)

                        Case C_Dictionary.E_DataType.DEGREE16
                            Dic.Int2Degree(16, value, sValue)

                        Case C_Dictionary.E_DataType.SIGNED8
                            sValue = Dic.Unsign2Sign(8, value).ToString()

                        Case C_Dictionary.E_DataType.SIGNED16
                            sValue = Dic.Unsign2Sign(16, value).ToString()

                        Case C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.UNSIGNED16
                            sValue = value.ToString()

                        Case Else
                            sValue = ""
                    End Select
                    ' The raw value is written as uppercase hex without padding, for example 255
                    ' gives "0xFF", next to the type-formatted value.
                    sTmp &= index.ToString("0") & tab & sReg & tab & "0x" & value.ToString("X") & tab & sDT & tab & sValue & cr
                Next index
            Else
                sTmp &= "Data not valid - Communication error!" & cr
            End If

        End If
        Return sTmp
    End Function

    Public Overridable Function Paste() As Boolean
        Return False
    End Function

    ' ParamPage can contain special data for a WebPage
    Public Overridable Function FormatHTML(ByRef rFile As System.IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Reads one Intel-HEX record ":LLAAAATT data CC" of an extension program, the format
    ''' GenProgramString writes, and appends its words (high byte first) to buf from index 1 as
    ''' T_AddrData(word address, value). Word address = (byte address - &amp;HD000) \ 2 + 2048 * iBlock,
    ''' a byte address below &amp;HD000 counting from &amp;H10000. The end record (type 01) appends
    ''' (&amp;H10000, &amp;H10000). A malformed line (no colon, bad hex, wrong length, odd count or
    ''' address, other type, checksum not two's complement) is logged, nothing is appended and False
    ''' is returned.
    ''' </summary>
    Protected Function HexLineToBuffer(Of T)(ByVal sLine As String, ByVal iLine As Integer, ByVal iBlock As Integer, ByRef buf() As T) As Boolean
        Dim iByte(Math.Max(sLine.Length - 1, 0) \ 2 - 1) As Integer
        Dim i, iSum, iAddr, iLast As Integer
        Dim bOk As Boolean = sLine.StartsWith(":") And (sLine.Length Mod 2) = 1
        For i = 0 To iByte.Length - 1
            iByte(i) = Dic.Hex2Int(8, sLine.Substring(1 + 2 * i, 2))
            bOk = bOk And iByte(i) >= 0
            iSum += iByte(i)
        Next
        ' Count, address (2), type, data and checksum: 5 + count bytes that sum to 0 modulo 256.
        If Not bOk OrElse iByte.Length < 5 OrElse iByte.Length <> 5 + iByte(0) OrElse (iSum And 255) <> 0 _
            OrElse (iByte(0) Mod 2) <> 0 OrElse (iByte(2) Mod 2) <> 0 OrElse iByte(3) > 1 Then
            Map.logPrintf("C_ParamPage: Invalid Hex-File line " & iLine & ": " & sLine)
            Return False
        End If
        iLast = buf.Length
        If iByte(3) = 1 Then
            ReDim Preserve buf(iLast)
            buf(iLast) = Activator.CreateInstance(GetType(T), &H10000, &H10000)
            Return True
        End If
        iAddr = iByte(1) * 256 + iByte(2)
        If iAddr < &HD000 Then iAddr += &H10000
        ReDim Preserve buf(iLast + iByte(0) \ 2 - 1)
        For i = 0 To iByte(0) \ 2 - 1
            buf(iLast + i) = Activator.CreateInstance(GetType(T), (iAddr - &HD000) \ 2 + i + 2048 * iBlock, iByte(4 + 2 * i) * 256 + iByte(5 + 2 * i))
        Next
        Return True
    End Function

    ''' <summary>
    ''' This constructor leaves Map as Nothing, so a map must be set before ParamDeactive or Copy is
    ''' called.
    ''' </summary>
    Public Sub New()
        Dic = Nothing : Map = Nothing
    End Sub

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        Dic = d : Map = m
    End Sub

End Class
