' Mirrors the map's parameter area in a local table built from the dictionary's registers. Each
' register becomes an entry holding its address, name, type and a byte size derived from the type.
' CopyNBMapParamToMemoryMap walks the parameter indices and writes each value into the entry found
' by address and size. A word also fills the byte entries at its address and the next one.
' getMapContent looks up an entry by address and object size and returns entry 0 when nothing
' matches, because lookups never test index 0.
#Region " Includes "
Imports ND30Cfg.C_Dictionary
#End Region

Public Class C_ND30MemoryMap

#Region " Zugriff auf andere Elemente "
    Private map As C_NBMap
    Private dic As C_Dictionary
#End Region

    ''' <summary>
    ''' Indexed like the dictionary's register list; entry 0 is only ever returned as the fallback.
    ''' </summary>
    Private MyMemoryMap() As T_MemoryMap

    ''' <summary>
    ''' One entry per register of the dictionary, in its order, so entry 0 is its fallback.
    ''' </summary>
    Public Sub New(ByVal d As C_Dictionary, ByVal m As C_NBMap)
        dic = d
        map = m
        ReDim MyMemoryMap(dic.RegisterCount() - 1)
        For i As Integer = 0 To MyMemoryMap.Length - 1
            Dim reg As RegisterDefinition = dic.RegisterByIndex(i, E_AccessLevel.PRIVATE_OBJECTS)
            MyMemoryMap(i) = New T_MemoryMap(reg.Adress, reg.Name, reg.Type)
        Next
    End Sub

#Region " Hilfsstruktur "
    Structure T_MemoryMap
        Public iAddr As Integer
        Public sName As String
        Public iContent As Integer
        Public Type As E_DataType
        ''' <summary>
        ''' Types not listed below leave iByte at 0, so size 1, 2 or 4 lookups never find them.
        ''' </summary>
        Public iByte As Integer
        Sub New(ByVal addr As Integer, ByVal name As String, ByVal dataType As E_DataType)
            iAddr = addr
            sName = name
            Type = dataType
            iContent = 0
            Select Case Type
                Case E_DataType.BIT8, _
                    E_DataType.HEX8, _
                    E_DataType.SIGNED8, _
                    E_DataType.UNSIGNED8, _
                    E_DataType.DEGREE8
                    iByte = 1
                Case E_DataType.BIT16, _
                    E_DataType.HEX16, _
                    E_DataType.SIGNED16, _
                    E_DataType.UNSIGNED16, _
                    E_DataType.DEGREE12, _
                    E_DataType.DEGREE16
                    iByte = 2
                Case E_DataType.HEX32, _
                    E_DataType.SIGNED32
                    iByte = 4
            End Select
        End Sub
    End Structure
#End Region

    Public Function CopyNBMapParamToMemoryMap() As Boolean
        Dim ParIndMax As Integer = map.getMaxIndex(C_NBMap.E_MainIndex.PARAMETER)
        Dim iAdr As Integer
        Dim iVal As Integer
        Dim iInd As Integer
        ' Parameter indices run from 1 up to and including the map's maximum.
        For i As Integer = 1 To ParIndMax
            iVal = map.getData(C_NBMap.E_MainIndex.PARAMETER, i)
            iAdr = map.getAddr(C_NBMap.E_MainIndex.PARAMETER, i)
            Select Case map.getObjSize(C_NBMap.E_MainIndex.PARAMETER, i)
                Case C_NBMap.E_ObjSize.ND_BYTE
                    iInd = SearchByAddress(iAdr, 1)
                    ProcessIndex(iInd, iVal)
                Case C_NBMap.E_ObjSize.ND_WORD
                    ' WORD
                    iInd = SearchByAddress(iAdr, 2)
                    ProcessIndex(iInd, iVal)
                    ' LOW-BYTE
                    iInd = SearchByAddress(iAdr, 1)
                    ' A word also refreshes overlapping byte registers: for a word at address 10,
                    ' entries (10,2), (10,1) and (11,1) receive the word, ByteNofInteger(iVal,1)
                    ' and ByteNofInteger(iVal,0).
                    ProcessIndex(iInd, dic.ByteNofInteger(iVal, 1))
                    ' HI-BYTE
                    iInd = SearchByAddress(iAdr + 1, 1)
                    ProcessIndex(iInd, dic.ByteNofInteger(iVal, 0))
                ' Any other size, such as flag or long, stops the copy with False; entries written
                ' for earlier indices keep their new values.
                Case Else
                    Return False
            End Select
        Next
        Return True
    End Function

#Region " Memory information "
    ''' <summary>
    ''' Linear scan from index 1; with duplicate address and size the lowest index wins, and -1
    ''' means no match.
    ''' </summary>
    Private Function SearchByAddress(ByVal Addr As Integer, ByVal iSize As Integer) As Integer
        For i As Integer = 1 To MyMemoryMap.Length - 1
            ' Take first address first
            If (MyMemoryMap(i).iAddr = Addr And MyMemoryMap(i).iByte = iSize) Then
                Return i
            End If
        Next
        Return -1
    End Function
    ''' <summary>
    ''' A not-found index (-1) is ignored, and an index past the end is skipped, so no value is
    ''' written for it.
    ''' </summary>
    Private Sub ProcessIndex(ByVal iInd As Integer, ByVal iVal As Integer)
        If (iInd < 0) Then
            Return
        End If
        If (iInd <= MyMemoryMap.Length - 1) Then
            MyMemoryMap(iInd).iContent = iVal
        End If
    End Sub
    ''' <summary>
    ''' Flags count as one byte and XWORD as two; any other size leaves iSize at 0, which only
    ''' matches entries whose type set no byte size.
    ''' </summary>
    Public Function getMapContent(ByVal iAddr As Integer, ByVal ObjSize As C_NBMap.E_ObjSize) As T_MemoryMap
        Dim iSize As Integer
        Select Case ObjSize
            Case C_NBMap.E_ObjSize.ND_BYTE, _
                C_NBMap.E_ObjSize.ND_FLAG
                iSize = 1
            Case C_NBMap.E_ObjSize.ND_WORD, _
                C_NBMap.E_ObjSize.ND_XWORD
                iSize = 2
            Case C_NBMap.E_ObjSize.ND_LONG
                iSize = 4
        End Select

        Dim iInd As Integer = SearchByAddress(iAddr, iSize)
        If (iInd < 0) Then
            ' T_MemoryMap is a structure, so callers get a copy of entry 0 and can tell it from a
            ' real hit only by its fields.
            Return MyMemoryMap(0)
        End If
        If (iInd > MyMemoryMap.Length - 1) Then
            Return MyMemoryMap(0)
        End If
        Return MyMemoryMap(iInd)
    End Function
#End Region
End Class
