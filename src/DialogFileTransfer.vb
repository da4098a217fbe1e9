' Moves a parameter set between the PARAMETER area of a C_NBMap and a text file, in either
' direction, inside a modal dialog. To load, FileSelect_Click picks a file and BLoad_Click runs
' LoadFileMethod, which parses ten RAM lines and five extension lines into slots 1..86 and a check
' buffer. m_OwnTimer_Tick then repeats map.send until the map reports valid and compares the
' result with that buffer. To store, BStore_Click runs SetBlockData_RD to list 399 addresses, the
' tick sends them in windows of 288 slots, and it writes an ND3, old DAT or HTML file once every
' window is valid. The PARAMETER maximum index is the shared state: -1 means idle, and the
' completion, error and cancel paths set it back to -1. SelectLoadSave must be called before
' MyShowDialog, which reads the chosen direction to set up the controls.
Option Strict Off
Option Explicit On

Imports System.Resources
Imports System.IO
Imports System.Text

Public Class DialogFileTransfer
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Shared map; its PARAMETER area holds the slot list being transferred, and its maximum index
	''' doubles as the busy flag that the tick, BClose_Click and the Closing handler test.
	''' </summary>
	Private map As C_NBMap
	Private dic As C_Dictionary
	''' <summary>
	''' Page list used only by SaveAsHTML, which formats entries from index 1 up and skips entry 0.
	''' </summary>
	Private pages As C_ParamPage()
	Private bState As Boolean
	''' <summary>
	''' Directory part of the chosen file as split by dic.SplitPath; every file access rebuilds the
	''' full path as sFPath + LPath.Text.
	''' </summary>
	Dim sFPath As String
	Dim sFName As String

	Dim m_bTransfAction As Boolean = False
	''' <summary>
	''' True selects the load path (file parsed into the map, then map.send); False selects the
	''' store path (SetBlockData_RD, windowed map.send, then a file writer).
	''' </summary>
	Dim m_bLoadSave As Boolean = True
	''' <summary>
	''' Milliseconds counted since the transfer started, grown by m_OwnTimer.Interval on each tick
	''' and capped at the active timeout.
	''' </summary>
	Dim m_iTickValue As Integer = 0
	''' <summary>
	''' Values parsed from the file's ten RAM lines, kept at the same indices 1..80 as the map slots
	''' so CompareParamVal can check them one to one; entry 0 is not used.
	''' </summary>
	Dim iParamValChkBuf(80) As Integer

	''' <summary>
	''' Number of slots already confirmed valid; drives the progress bar and, in store mode, decides
	''' when every window is done.
	''' </summary>
	Dim m_iSentAct As Integer = 0
	''' <summary>
	''' First and last slot of the current store window; BStore_Click starts them at 1..288 and the
	''' tick moves both by 288.
	''' </summary>
	Dim m_iStartSi As Integer
	Dim m_iEndSi As Integer
    Private MyMessageResource As System.Resources.ResourceManager
	''' <summary>
	''' Only initial values; MyShowDialog rescales both from Timer1.Interval before each showing.
	''' </summary>
	Dim MAX_LOAD_TIME As Integer = 10000
	Dim MAX_STORE_TIME As Integer = 60000
	Dim m_bToText As Boolean
	''' <summary>
	''' Memory image built from dic and map; SaveAsHTML fills it from the PARAMETER slots before the
	''' pages format their HTML.
	''' </summary>
	Dim ND30MemMap As C_ND30MemoryMap

    ''' <summary>
    ''' Timer handed in by the caller; only its Interval is read, to pace m_OwnTimer and scale the
    ''' timeouts.
    ''' </summary>
    Dim Timer1 As System.Windows.Forms.Timer

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap, ByRef tim As Timer, ByRef PageList As C_ParamPage())
        MyBase.New()

        Timer1 = tim
        pages = PageList
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        map = m
        ' Starts in the idle state (-1), so a close before any transfer is not taken for a cancel.
        map.setMaxIndex(C_NBMap.E_MainIndex.PARAMETER, -1)
        bState = True
        dic = d
        MyMessageResource = New ResourceManager("ND30Cfg.DialogFileTransferMsg", GetType(DialogFileTransfer).Assembly)
        ND30MemMap = New C_ND30MemoryMap(dic, map)
    End Sub


    ''' <summary>
    ''' Fills PARAMETER slots 1..80 from the ten RAM lines after [2000] and slots 81..86 from the
    ''' [4001]..[4005] extension lines, then checks that the file had the [1000], [2000] and [4000]
    ''' markers and ten valid RAM lines. On success the maximum index stays at 86, which starts the
    ''' load; on any failure it is set back to -1 and False is returned.
    ''' </summary>
    Private Function LoadFileMethod(ByVal sFileName As String) As Boolean
        Dim sReadFile As StreamReader
        Dim sText As String
        Dim addr As Integer
        Dim i As Integer
        Dim linecount As Integer
        Dim aktIndex As Integer
        Dim GRL_Index As Integer = -1
        Dim PRL_Index As Integer = -1
        Dim HardwareParamLines As Integer = -1
        Dim RAMParamLines As Integer = -1
        Dim GearFactorLine As Integer = -1
        Dim NodeId_Line As Integer = -1

        Dim bFlag As Boolean
        ' Start address of the first RAM line, 0xFEA0; each matched line moves it on by 16 bytes,
        ' so ten lines cover 0xFEA0..0xFF3F.
        addr = 65184
        linecount = 0
        i = 0
        bFlag = True

        'Set map area-->Parameter
        map.setMaxIndex(C_NBMap.E_MainIndex.PARAMETER, 86)
        ' Reads back the index just set; the six extension objects occupy the last six slots,
        ' aktIndex - 5 up to aktIndex.
        aktIndex = map.getMaxIndex(C_NBMap.E_MainIndex.PARAMETER)
        ' Presets the extension objects (0xC04E, 0xC050, 0xC0D8, byte 0xC0EE, byte 0xC052, 0xC0B2)
        ' so that a file lacking a [400x] line still sends a defined value.
        map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktIndex - 5, 49230, C_NBMap.E_ObjSize.ND_WORD)
        map.setData(C_NBMap.E_MainIndex.PARAMETER, aktIndex - 5, 0)
        map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktIndex - 4, 49232, C_NBMap.E_ObjSize.ND_WORD)
        map.setData(C_NBMap.E_MainIndex.PARAMETER, aktIndex - 4, 0)
        map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktIndex - 3, 49368, C_NBMap.E_ObjSize.ND_WORD)
        map.setData(C_NBMap.E_MainIndex.PARAMETER, aktIndex - 3, 0)
        map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktIndex - 2, 49390, C_NBMap.E_ObjSize.ND_BYTE)
        map.setData(C_NBMap.E_MainIndex.PARAMETER, aktIndex - 2, 0)
        map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktIndex - 1, 49234, C_NBMap.E_ObjSize.ND_BYTE)
        ' 0xC052 is the only extension preset to a nonzero value, 127; the rest default to 0.
        map.setData(C_NBMap.E_MainIndex.PARAMETER, aktIndex - 1, 127)
        map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktIndex, 49330, C_NBMap.E_ObjSize.ND_WORD)
        map.setData(C_NBMap.E_MainIndex.PARAMETER, aktIndex, 0)

        Try
            ' Opens the file as ASCII; on failure the jump below only logs and resets the map,
            ' with no message in the dialog.
            sReadFile = New StreamReader(sFileName, System.Text.Encoding.ASCII, False, 512)
            sReadFile.BaseStream.Seek(0, SeekOrigin.Begin)

        Catch s As Exception
            map.logPrintf("DialogFileTransfer: Zugriff wurde verweigert!!--Load Parameter Process")
            GoTo LoadFehler
        End Try
        Dim line As String
        Do While sReadFile.Peek() > -1
            sText = sReadFile.ReadLine()
            ' The ROM marker only has to appear somewhere in the file; its line is not parsed.
            If GRL_Index = -1 Then
                GRL_Index = sText.IndexOf("[1000]")
                If GRL_Index <> -1 Then
                    'File is ok right parameterfile
                End If
            End If
            ' RAM lines are searched for only on lines after the one carrying [2000], because the
            ' Else branch is skipped on the line where the marker is found.
            If PRL_Index = -1 Then
                PRL_Index = sText.IndexOf("[2000]")
            Else
                If linecount < 10 Then
                    line = addr.ToString("X")
                    ' Pads to four uppercase hex digits, e.g. 0xFEB0 -> "FEB0", so the search
                    ' matches the address column written by the save routines; lines must keep
                    ' ascending order, since a line is taken only when it holds the next expected
                    ' address.
                    Do While line.Length < 4
                        line = "0" + line
                    Loop
                    RAMParamLines = sText.IndexOf(line)
                    If RAMParamLines <> -1 Then
                        addr = addr + 16
                        linecount = linecount + 1
                        ' The And keeps bFlag False once any RAM line fails to parse, while later
                        ' lines are still read.
                        bFlag = bFlag And LoadParamLine(sText, linecount)
                    End If
                End If
            End If
            ' Re-read for each line so the extension values land in the same six slots preset
            ' above.
            aktIndex = map.getMaxIndex(C_NBMap.E_MainIndex.PARAMETER)

            ' Extension lines are only looked for after the [4000] marker line.
            If HardwareParamLines = -1 Then 'Start Hardware Parameterlines
                HardwareParamLines = sText.IndexOf("[4000]")
            Else
                'Start GearFactorLine
                If sText.IndexOf("[4001] -C04E..C051:") <> -1 Then
                    GearFactorLine = sText.IndexOf("[4001]")
                    ' The tag text is 19 characters plus two spaces, so the data starts at column
                    ' 21; for "[4001] -C04E..C051:  12 34 56 78" this takes "12 34", and Remove
                    ' drops the space to give "1234".
                    line = sText.Substring(21, 5)
                    line = line.Remove(2, 1)
                    map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktIndex - 5, 49230, C_NBMap.E_ObjSize.ND_WORD)
                    map.setData(C_NBMap.E_MainIndex.PARAMETER, aktIndex - 5, dic.Hex2Int(16, line, 2))
                    ' The second word follows six characters later ("12 34 "), at column 27,
                    ' giving "5678" in the example above.
                    line = sText.Substring(27, 5)
                    line = line.Remove(2, 1)
                    map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktIndex - 4, 49232, C_NBMap.E_ObjSize.ND_WORD)
                    map.setData(C_NBMap.E_MainIndex.PARAMETER, aktIndex - 4, dic.Hex2Int(16, line, 2))
                Else
                    If sText.IndexOf("[4002] -C0D8..C0D9:") <> -1 Then
                        NodeId_Line = sText.IndexOf("[4002]")
                        line = sText.Substring(21, 5)
                        line = line.Remove(2, 1)
                        map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktIndex - 3, 49368, C_NBMap.E_ObjSize.ND_WORD)
                        map.setData(C_NBMap.E_MainIndex.PARAMETER, aktIndex - 3, dic.Hex2Int(16, line, 2))
                    Else
                        If sText.IndexOf("[4003] -C0EE..C0EE:") <> -1 Then
                            NodeId_Line = sText.IndexOf("[4003]")
                            ' Single-byte tags carry one hex pair at column 21 and are converted
                            ' with width 8.
                            line = sText.Substring(21, 2)
                            map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktIndex - 2, 49390, C_NBMap.E_ObjSize.ND_BYTE)
                            map.setData(C_NBMap.E_MainIndex.PARAMETER, aktIndex - 2, dic.Hex2Int(8, line, 2))
                        Else
                            If sText.IndexOf("[4004] -C052..C052:") <> -1 Then
                                NodeId_Line = sText.IndexOf("[4004]")
                                line = sText.Substring(21, 2)
                                map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktIndex - 1, 49234, C_NBMap.E_ObjSize.ND_BYTE)
                                map.setData(C_NBMap.E_MainIndex.PARAMETER, aktIndex - 1, dic.Hex2Int(8, line, 2))
                            Else
                                If sText.IndexOf("[4005] -C0B2..C0B3:") <> -1 Then
                                    NodeId_Line = sText.IndexOf("[4005]")
                                    line = sText.Substring(21, 5)
                                    line = line.Remove(2, 1)
                                    map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktIndex, 49330, C_NBMap.E_ObjSize.ND_WORD)
                                    map.setData(C_NBMap.E_MainIndex.PARAMETER, aktIndex, dic.Hex2Int(16, line, 2))
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Loop

        sReadFile.Close()

        ' The extension lines are optional, but the three markers, all ten RAM lines and a clean
        ' parse of each are required.
        If ((GRL_Index = -1) Or (PRL_Index = -1) Or (linecount < 10) Or (bFlag = False) Or (HardwareParamLines = -1)) Then
            DisplayMyMessage("InvalidFileMessage", -1)
            map.logPrintf("DialogFileTransfer: LoadFehler! -> ungültige Parameterdatei")
        Else
            Return True
        End If

' Reached both from a failed open and from failed validation; resetting the maximum index keeps
' the map idle.
LoadFehler:
        map.setMaxIndex(C_NBMap.E_MainIndex.PARAMETER, -1)
        Return (False)
    End Function


    ''' <summary>
    ''' Parses one RAM line into eight word slots and also records them in iParamValChkBuf. The line
    ''' must carry a [2xxx] tag, the start address expected for its position and exactly 32
    ''' uppercase hex digits after the first colon.
    ''' </summary>
    Private Function LoadParamLine(ByVal sParamLine As String, ByVal iLine As Integer) As Boolean
        Dim i As Integer
        Dim pointer As Integer
        Dim begin_position As Integer
        Dim value As Integer
        Dim sCheck As String
        Dim linecount As Integer
        Dim endline As Integer
        Dim end_paramBlock As Integer

        value = 0
        begin_position = 65184 + ((iLine - 1) * 16)

        If sParamLine.Length = 0 Then
            Return (False)
        End If
        ' The tag must begin with "[2" and be followed by "] -F", as RAM addresses in this area
        ' start with F.
        linecount = sParamLine.IndexOf("[2")
        endline = sParamLine.IndexOf("] -F")
        If ((linecount = -1 Or endline = -1)) Then
            Return False
        End If
        ' A distance of 5 means a four-digit tag: in "[2027] -FEA0" the "[2" sits at 0 and "] -F"
        ' at 5.
        If CInt(endline - linecount) <> 5 Then
            Return False
        End If
        sCheck = sParamLine.Substring(endline + 3, 4)
        ' The four characters after "] -" must equal the expected address exactly, so a reordered
        ' or missing line fails.
        sCheck = begin_position.ToString("X")
        'Format
        Do While sCheck.Length < 4
            sCheck = "0" + sCheck
        Loop
        If sCheck.CompareTo(sParamLine.Substring(endline + 3, 4)) <> 0 Then
            Return False
        End If
        ' Everything after the first colon is the data; the address range before it is dropped.
        linecount = sParamLine.IndexOf(":")
        If linecount = -1 Then
            Return False
        End If
        sCheck = sParamLine.Remove(0, linecount + 1)
        sParamLine = sCheck
        linecount = 1
        ' Removes every space so the eight words join into one string; blanks between the two
        ' halves vanish too.
        Do While linecount > -1
            linecount = sParamLine.IndexOf(" ")
            If linecount <> -1 Then
                sCheck = sParamLine.Remove(linecount, 1)
                sParamLine = sCheck
            End If

        Loop

        ' Eight words of four hex digits; any trailing text such as an ASCII column makes the
        ' length wrong.
        If sParamLine.Length <> 32 Then
            Return False
        End If

        For i = 0 To 31 Step 4
            sCheck = sParamLine.Substring(i, 4)
            value = CInt("&H" & sCheck)
            'Format
            Dim newvaluel As String = value.ToString("X")
            Do While newvaluel.Length < 4
                newvaluel = "0" + newvaluel
            Loop
            ' Reformatting and comparing rejects any word that does not come back identical, e.g.
            ' lowercase "00ab" parses to 171 but formats as "00AB".
            If sCheck.CompareTo(newvaluel) <> 0 Then
                Return (False)
            End If
            end_paramBlock = i \ 4 + 1 + ((iLine - 1) * 8)
            pointer = begin_position + (i \ 2)
            map.setObj(C_NBMap.E_MainIndex.PARAMETER, end_paramBlock, pointer, C_NBMap.E_ObjSize.ND_WORD)
            map.setData(C_NBMap.E_MainIndex.PARAMETER, end_paramBlock, value)
            iParamValChkBuf(end_paramBlock) = value
        Next i
        Return (True)
    End Function

    ''' <summary>
    ''' Checks slots 1..80 of the map against the values parsed from the file; any single difference
    ''' fails the load.
    ''' </summary>
    Private Function CompareParamVal() As Boolean
        Dim i As Integer
        For i = 1 To 80
            If iParamValChkBuf(i) <> map.getData(C_NBMap.E_MainIndex.PARAMETER, i) Then
                Return False
            End If
        Next
        Return True
    End Function


    ''' <summary>
    ''' Shows the device type from the [2017] line and copies the lines between [8000] and [9000]
    ''' into the comment box, removing their seven-character tags. Used when a file is chosen, to
    ''' preview a load or keep the comments of a file about to be overwritten.
    ''' </summary>
    Private Sub ReadBemerkung(ByVal sFileName As String)
        Dim sFile As StreamReader
        Dim maxind As Integer
        Dim Start_RAM As Integer = -1
        Dim end_line As Integer = -1
        Dim DevTypLine As Integer = -1
        Dim sline As String
        ' Starts with three empty lines so the box always has at least three entries, even with
        ' fewer comment lines.
        Dim txt() As String = {"", "", ""}
        Dim table_text As Integer
        Dim TextData As String
        Try
            sFile = New StreamReader(sFileName, System.Text.Encoding.ASCII, False, 512)
        Catch s As Exception
            ' When the file cannot be opened (e.g. a new save target), text already typed is kept;
            ' only an empty box gets the "......" placeholder.
            If (KomentarText.Lines.Length > 0 And LPath.Text <> String.Empty) Then
                txt = KomentarText.Lines
            Else
                txt(0) = "......"
            End If
            KomentarText.Lines = txt
            Exit Sub
        End Try
        sFile.BaseStream.Seek(0, SeekOrigin.Begin)

        While sFile.Peek() > -1
            TextData = sFile.ReadLine()

            If DevTypLine = -1 Then
                DevTypLine = TextData.IndexOf("[2017]")
                If DevTypLine <> -1 Then
                    Dim iDeviceType As Integer
                    iDeviceType = CInt("&h" & TextData.Substring(56, 2))
                    ' In the layout the save routines write, column 56 falls on the low byte of
                    ' the sixth word; those two hex digits go through dic.My_SHLR with 4 and
                    ' dic.Bezeichnung to give the label text.
                    LB_DeviceType.Text = dic.Bezeichnung(dic.My_SHLR(CInt("&h" & TextData.Substring(56, 2)), 4))
                End If
            End If

            If Start_RAM = -1 Then
                ' Only the first [8000] line counts; collection starts after it is found.
                Start_RAM = TextData.IndexOf("[8000]")
                If Start_RAM <> -1 Then
                    table_text = 0
                End If
            End If
            If end_line = -1 Then
                ' Reading stops at the first [9000] line, so later sections are never read.
                end_line = TextData.IndexOf("[9000]")
                If end_line <> -1 Then
                    Exit While
                End If
            End If
            If (Start_RAM <> -1) And (end_line = -1) Then
                ' Skips the header line "[8000] *Bemerkungen"; blank lines inside the section are
                ' kept as empty entries.
                If (TextData.IndexOf("Bemerkungen") = -1) Then
                    maxind = txt.Length
                    ' Grows the array one entry at a time: with 3 entries, table_text 3 redims to
                    ' indices 0..3.
                    If (maxind <= table_text) Then
                        ReDim Preserve txt(table_text)
                    End If
                    If TextData.IndexOf("[8") <> -1 Then
                        ' Drops the tag such as "[8001] " (six characters plus a space) that
                        ' SaveToND3File adds.
                        sline = TextData.Remove(0, 7)
                        TextData = sline
                    End If

                    txt(table_text) = TextData
                    table_text = table_text + 1
                End If
            End If
        End While
        ' Either marker missing overwrites the first two entries with an error text, even if some
        ' lines were collected.
        If Start_RAM = -1 Or end_line = -1 Then
            txt(0) = "Not found [8000] "
            txt(1) = "-- Error reading Commentar-- "
        End If
        KomentarText.Lines = txt
        sFile.Close()
    End Sub


	'To save the Paramters into the ND3 data format
	Private Function SaveToND3File(ByVal sFileName As String, ByVal iSlotSi As Integer) As Boolean
		' Writes slots 1..399 in the order SetBlockData_RD listed them, so carrige must step
		' through the same order. Each block bails out with False when carrige passes iSlotSi;
		' with 399 slots all blocks fit exactly: 4 + 124 ROM, 256 RAM, 2 + 7 at FFxx, 6
		' extensions.
		Dim sWriteFile As StreamWriter = Nothing
        Dim BinData As DateTime = New DateTime()
        Dim SaveBuf() As Byte = New Byte(7) {}
        BinData = DateTime.Today
        Dim CommentBuf As String() = KomentarText.Lines
		Dim j As Integer
		Dim s As Integer
		Dim sd As String
		Dim ed As String
		Dim sOutput As String
		Dim carrige As Integer
		Dim LineNr As Integer
		Dim ByteText As String
		Dim TextData As String
		Dim sHightVal As String
		Dim sLowVal As String

		Try
			sWriteFile = New StreamWriter(sFileName, False, System.Text.Encoding.ASCII, 512)
		Catch ex As Exception
			If Not (sWriteFile Is Nothing) Then
				sWriteFile.Flush()
				sWriteFile.Close()
			End If
            DisplayMyMessage("OpenFileError", -1)
			map.logPrintf("DialogFileTransfer: Zugriff zum file verweigert!")
			Return False
		End Try
		' The header holds only the file name, the save date and a fixed text; none of it is read
		' back by LoadFileMethod.
		sWriteFile.WriteLine("# NOVODRIVE Daten")
		sWriteFile.WriteLine(" ")
		sWriteFile.WriteLine("[0000] *Software Info")
		sWriteFile.WriteLine("[0001] -Dateiname:       " & sFName)
		sWriteFile.WriteLine("[0002] -Gespeichert am:  " & BinData.ToLongDateString)
		sWriteFile.WriteLine("[0003] -Copyright:       Evteza GmbH Musterstadt")
		sWriteFile.WriteLine(" ")
		sWriteFile.WriteLine("[1000] *ROM Info (H8)")

		carrige = 0
		TextData = "[1001] -0100..0107:  "
		ByteText = ""

		For j = 1 To 4
			carrige = carrige + 1
			If (carrige > iSlotSi) Then
				Return False
			End If
			' Substring(2, 2) needs at least four characters from dic.Int2Hex, so the 16-bit form
			' is expected to be zero-padded.
			sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
			sLowVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(2, 2)
			sOutput = TextData + sHightVal + " " + sLowVal + " "
			TextData = sOutput
			SaveBuf(2 * (j - 1)) = CByte(CInt("&H" & sHightVal))
			SaveBuf(1 + 2 * (j - 1)) = CByte(CInt("&H" & sLowVal))
		Next

		' Appends the same eight bytes as ASCII characters after the hex columns.
		ByteText = New String(Encoding.ASCII.GetChars(SaveBuf))
		sOutput = TextData + "; " + ByteText
		sWriteFile.WriteLine(sOutput)

		Dim Vzg As Integer = 0
		LineNr = 1001
		Dim Hr_offset As Integer = &H108

		' 31 lines of 8 bytes from 0x0108 to 0x01FF use slots 5..128.
		Do While Hr_offset <= 511

			' Vzg toggles so the tag number goes up only every second line: 1002, 1002, 1003,
			' 1003, and so on, two 8-byte lines per number.
			If (Vzg = 0) Then
				LineNr = LineNr + 1
			End If
			Vzg = Vzg + 1
			If (Vzg = 2) Then
				Vzg = 0
			End If
			sd = dic.Int2Hex(16, Hr_offset)
			ed = dic.Int2Hex(16, Hr_offset + 7)

			TextData = "[" & LineNr & "] -" & sd & ".." & ed & ":  "
			ByteText = ""
			For j = 1 To 4
				carrige = carrige + 1
				If (carrige > iSlotSi) Then
					Return False
				End If
				sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
				sLowVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(2, 2)
				sOutput = TextData + sHightVal + " " + sLowVal + " "
				TextData = sOutput
				SaveBuf(2 * (j - 1)) = CByte(CInt("&H" & sHightVal))
				SaveBuf(1 + 2 * (j - 1)) = CByte(CInt("&H" & sLowVal))
			Next
			' Bytes below 32 are printed as "." so control characters do not break the text line.
			For j = 0 To 7
				If (SaveBuf(j) < 32) Then
					SaveBuf(j) = 46 ' "."
				End If
			Next
			ByteText = New String(Encoding.ASCII.GetChars(SaveBuf))
			sOutput = TextData + "; " + ByteText
			sWriteFile.WriteLine(sOutput)

			Hr_offset = Hr_offset + 8
		Loop

		sWriteFile.WriteLine(" ")
		sWriteFile.WriteLine("[2000] *RAM (H8)")

		' 32 lines of 16 bytes from 0xFD80 to 0xFF7F, tags 2001..2032, use slots 129..384; these
		' are the lines LoadFileMethod reads back from FEA0.
		LineNr = 2000
		Hr_offset = 64896
		Do While Hr_offset <= 65407
			LineNr = LineNr + 1
			sd = dic.Int2Hex(16, Hr_offset)
			ed = dic.Int2Hex(16, Hr_offset + 15)

			TextData = "[" & LineNr & "] -" & sd & ".." & ed & ":  "

			For j = 1 To 4
				carrige = carrige + 1
				If (carrige > iSlotSi) Then
					Return False
				End If
				sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
				sLowVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(2, 2)
				sOutput = TextData + sHightVal + " " + sLowVal + " "
				TextData = sOutput
			Next

			' Two extra spaces split the 16 bytes into two groups of four words, the spacing
			' LoadParamLine removes again.
			TextData = sOutput + "  "
			For j = 1 To 4
				carrige = carrige + 1
				If (carrige > iSlotSi) Then
					Return False
				End If
				sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
				sLowVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(2, 2)
				sOutput = TextData + sHightVal + " " + sLowVal + " "
				TextData = sOutput
			Next

			sWriteFile.WriteLine(sOutput)

			Hr_offset = Hr_offset + 16
		Loop

		LineNr = LineNr + 1
		' Dashes stand for bytes that were not read: FFB0..FFB1 and FFB4..FFB5 around the word at
		' FFB2 (slot 385).
		TextData = "[2033] -FFB0..FFBF:  -  -  "
		carrige = carrige + 1
        If (carrige > iSlotSi) Then
            Return False
        End If
		sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
		sLowVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(2, 2)
        sOutput = TextData + sHightVal + " " + sLowVal + " -  -  "
		TextData = sOutput

		carrige = carrige + 1
		If (carrige > iSlotSi) Then
			Return False
		End If
		' Slot 386 is the single byte at FFB6, printed with width 8; the rest of the line up to
		' FFBF is dashes.
		sHightVal = dic.Int2Hex(8, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige))
		sOutput = TextData + sHightVal + " -    -  -  -  -  -  -  -  -  "
		sWriteFile.WriteLine(sOutput)

		LineNr = LineNr + 1
        ' FFF0..FFF1 are dashes; the seven words FFF2..FFFF come from slots 387..393, split three
        ' and four.
        TextData = "[2034] -FFF0..FFFF:  -  -  "

		s = 1
		Do While s <= 3
			carrige = carrige + 1
			If (carrige > iSlotSi) Then
				Return False
			End If
			sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
			sLowVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(2, 2)
			sOutput = TextData + sHightVal + " " + sLowVal + " "
			TextData = sOutput
			s = s + 1
        Loop

        TextData = sOutput + "  "
		s = 1
		Do While s <= 4
			carrige = carrige + 1
			If (carrige > iSlotSi) Then
				Return False
			End If
			sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
			sLowVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(2, 2)
			sOutput = TextData + sHightVal + " " + sLowVal + " "
			TextData = sOutput
			s = s + 1
		Loop

		sWriteFile.WriteLine(sOutput)
		sWriteFile.WriteLine(" ")
		sWriteFile.WriteLine("[3000] *External RAM")
		sWriteFile.WriteLine(" ")
		sWriteFile.WriteLine("[4000] *Erweiterungen")

		' Extension lines use the exact tag texts LoadFileMethod searches for; the gear factor
		' takes slots 394 and 395 as two words.
		TextData = "[4001] -C04E..C051:  "

		carrige = carrige + 1
		If (carrige > iSlotSi) Then
			Return False
		End If
		sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
		sLowVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(2, 2)
		TextData += sHightVal + " " + sLowVal + " "

		carrige = carrige + 1
		If (carrige > iSlotSi) Then
			Return False
		End If
		sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
		sLowVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(2, 2)
		TextData += sHightVal + " " + sLowVal + " "

		sOutput = TextData + "; Gear factor"
		sWriteFile.WriteLine(sOutput)
		TextData = "[4002] -C0D8..C0D9:  "
		carrige = carrige + 1
		If (carrige > iSlotSi) Then
			Return False
		End If
		sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
		sLowVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(2, 2)
		TextData += sHightVal + " " + sLowVal + " "
		sOutput = TextData + "; NodeID_Select"
		sWriteFile.WriteLine(sOutput)

		TextData = "[4003] -C0EE..C0EE:  "

		carrige = carrige + 1
		If (carrige > iSlotSi) Then
			Return False
		End If
		sHightVal = dic.Int2Hex(8, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige))
		TextData += sHightVal + " "
		sOutput = TextData + "; NodeID"
		sWriteFile.WriteLine(sOutput)

		TextData = "[4004] -C052..C052:  "
		carrige = carrige + 1
		If (carrige > iSlotSi) Then
			Return False
		End If
		sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
		' 0xC052 was listed as a word, so only its first two hex digits are written, matching the
		' one-byte value at column 21 that the loader reads.
		TextData += sHightVal + " "
		sOutput = TextData + "; Autokomm gain"
		sWriteFile.WriteLine(sOutput)

		TextData = "[4005] -C0B2..C0B3:  "
		carrige = carrige + 1
		If (carrige > iSlotSi) Then
			Return False
		End If
		sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
		sLowVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(2, 2)
		TextData += sHightVal + " " + sLowVal + " "

		sOutput = TextData + "; FieldAttPar"
		sWriteFile.WriteLine(sOutput)
		sWriteFile.WriteLine(" ")
		sWriteFile.WriteLine("[5000] *Scope")
		sWriteFile.WriteLine("")
		sWriteFile.WriteLine("[6000] *Erklaerungen")
		sWriteFile.WriteLine("")
		sWriteFile.WriteLine("[7000] *SPS-Programm")
		sWriteFile.WriteLine("")

		sWriteFile.WriteLine("[8000] *Bemerkungen")
		For s = 0 To CommentBuf.Length - 1
			If (CommentBuf(s) <> "") Then
				sWriteFile.WriteLine("[" & 8001 + s & "] " & CommentBuf(s))
			End If
		Next

		sWriteFile.WriteLine("")
		' The control data is written as fixed ":00" values and not computed from the content.
		sWriteFile.WriteLine("[9000] *Kontrolldaten")
		sWriteFile.WriteLine("[9001] :00")
		sWriteFile.WriteLine("[9002] :00")
		sWriteFile.WriteLine("[9003] :00")
		sWriteFile.WriteLine("")
		sWriteFile.WriteLine("# Ende der Datei")
		sWriteFile.WriteLine("")
		sWriteFile.Flush()
		sWriteFile.Close()
		Return True
	End Function

	'To save the Paramters into the old ND3 data format
	Private Function SaveOldDatFile(ByVal sFileName As String, ByVal sShortFileName As String, ByVal iSlotSi As Integer) As Boolean


		' Writes the same slot layout as SaveToND3File, but with a fixed DOS-style header and a
		' literal first ROM line instead of slots 1..4.
		Dim sWriteFile As StreamWriter = Nothing
        Dim BinData As DateTime = New DateTime()
        Dim SaveBuf() As Byte = New Byte(7) {}
        BinData = DateTime.Today
        Dim CommentBuf As String() = KomentarText.Lines

		Dim j As Integer
		Dim s As Integer
		Dim sd As String
		Dim ed As String
		Dim sOutput As String = ""
		Dim carrige As Integer
		Dim LineNr As Integer
		Dim ByteText As String
		Dim TextData As String = ""
		Dim sHightVal As String
		Dim sLowVal As String


		Try
			sWriteFile = New StreamWriter(sFileName, False, System.Text.Encoding.ASCII, 512)
		Catch ex As Exception
			If Not (sWriteFile Is Nothing) Then
				sWriteFile.Flush()
				sWriteFile.Close()
			End If
            DisplayMyMessage("OpenFileError", -1)
			map.logPrintf("DialogFileTransfer: Zugriff zum file verweigert!")
			Return False
		End Try

		sWriteFile.WriteLine("# NOVODRIVE Daten")
		sWriteFile.WriteLine(" ")
		sWriteFile.WriteLine("[0000] *Software Info")
		' Names longer than 11 characters are cut to seven plus ".DAT", e.g. "PARAMETERS.DAT"
		' becomes "PARAMET.DAT".
		If (sShortFileName.Length > 11) Then
			sShortFileName = sShortFileName.Substring(0, 7) + ".DAT"
		End If
		sWriteFile.WriteLine("[0001] -Dateiname:       " & sShortFileName)
		sWriteFile.WriteLine("[0002] -Gespeichert am:  " & BinData.ToShortDateString)
		sWriteFile.WriteLine("[0003] -Gespeichert von: ND31.COM V1.0")
		sWriteFile.WriteLine("[0004] -Erstellung:      May 11 1999")
		sWriteFile.WriteLine("[0005] -Copyright:       Evteza GmbH Musterstadt")
		sWriteFile.WriteLine("[0006] -DOS:             7.10")
		sWriteFile.WriteLine("[0007] -Protokoll:       DAT V1.0D")
		sWriteFile.WriteLine("[0008] -Kommunikation:   NOVOBUS")
		sWriteFile.WriteLine("[0009] -Teilnehmerzahl:  1")
		sWriteFile.WriteLine("[0010] -Busadresse:      H'00")
		sWriteFile.WriteLine("[0011] -Schnittstelle:   COM1 (38400 bit/s)")
		sWriteFile.WriteLine(" ")
		sWriteFile.WriteLine("[1000] *ROM Info (H8)")
		sWriteFile.WriteLine("[1001] -0100..0107:  4E 44 33 31 00 00 00 00 ; ND31úúúú")

		' Slots 1..4 are skipped because the first ROM line above is literal, so the next slot
		' read is 5, the same as in SaveToND3File.
		carrige = 4
		Dim Vzg As Integer = 0
		LineNr = 1001
		Dim Hr_offset As Integer = &H108
        Do While Hr_offset <= 511

			If (Vzg = 0) Then
				LineNr = LineNr + 1
			End If
			Vzg = Vzg + 1
			If (Vzg = 2) Then
				Vzg = 0
			End If
			sd = dic.Int2Hex(16, Hr_offset)
			ed = dic.Int2Hex(16, Hr_offset + 7)

			TextData = "[" & LineNr & "] -" & sd & ".." & ed & ":  "
			ByteText = ""
			For j = 1 To 4
				carrige = carrige + 1
				If (carrige > iSlotSi) Then
					Return False
				End If
				sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
				sLowVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(2, 2)
				sOutput = TextData + sHightVal + " " + sLowVal + " "
				TextData = sOutput
				SaveBuf(2 * (j - 1)) = CByte(CInt("&H" & sHightVal))
				SaveBuf(1 + 2 * (j - 1)) = CByte(CInt("&H" & sLowVal))
			Next
			For j = 0 To 7
				If (SaveBuf(j) < 32) Then
					SaveBuf(j) = 46 ' "."
				End If
			Next
			ByteText = New String(Encoding.ASCII.GetChars(SaveBuf))
			sOutput = TextData + "; " + ByteText
			sWriteFile.WriteLine(sOutput)


			Hr_offset = Hr_offset + 8
		Loop

		sWriteFile.WriteLine(" ")
		sWriteFile.WriteLine("[2000] *RAM (H8)")

		LineNr = 2000
		Hr_offset = 64896
		Do While Hr_offset <= 65407
			LineNr = LineNr + 1
			sd = dic.Int2Hex(16, Hr_offset)
			ed = dic.Int2Hex(16, Hr_offset + 15)

			TextData = "[" & LineNr & "] -" & sd & ".." & ed & ":  "

			For j = 1 To 4
				carrige = carrige + 1
				If (carrige > iSlotSi) Then
					Return False
				End If
				sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
				sLowVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(2, 2)
				sOutput = TextData + sHightVal + " " + sLowVal + " "
				TextData = sOutput
			Next

			TextData = sOutput + "  "
			For j = 1 To 4
				carrige = carrige + 1
				If (carrige > iSlotSi) Then
					Return False
				End If
				sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
				sLowVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(2, 2)
				sOutput = TextData + sHightVal + " " + sLowVal + " "
				TextData = sOutput
			Next

			sWriteFile.WriteLine(sOutput)

			Hr_offset = Hr_offset + 16
		Loop

		LineNr = LineNr + 1
		TextData = "[2033] -FFB0..FFBF:  -  -  "
		carrige = carrige + 1
		If (carrige > iSlotSi) Then
			Return False
		End If
		sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
		sLowVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(2, 2)
        sOutput = TextData + sHightVal + " " + sLowVal + " -  -  "
		TextData = sOutput

		carrige = carrige + 1
		If (carrige > iSlotSi) Then
			Return False
		End If
		sHightVal = dic.Int2Hex(8, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige))
		sOutput = TextData + sHightVal + " -    -  -  -  -  -  -  -  -  "
		sWriteFile.WriteLine(sOutput)

		LineNr = LineNr + 1
        TextData = "[2034] -FFF0..FFFF:  -  -  "
		s = 1
		Do While s <= 3
			carrige = carrige + 1
			If (carrige > iSlotSi) Then
				Return False
			End If
			sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
			sLowVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(2, 2)
			sOutput = TextData + sHightVal + " " + sLowVal + " "
			TextData = sOutput
			s = s + 1
		Loop

        TextData = sOutput + "  "
		s = 1
		Do While s <= 4
			carrige = carrige + 1
			If (carrige > iSlotSi) Then
				Return False
			End If
			sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
			sLowVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(2, 2)
			sOutput = TextData + sHightVal + " " + sLowVal + " "
			TextData = sOutput
			s = s + 1
		Loop

		sWriteFile.WriteLine(sOutput)
		sWriteFile.WriteLine(" ")
		sWriteFile.WriteLine("[3000] *External RAM")
		sWriteFile.WriteLine(" ")
		sWriteFile.WriteLine("[4000] *Erweiterungen")

		TextData = "[4001] -C04E..C051:  "

		carrige = carrige + 1
		If (carrige > iSlotSi) Then
			Return False
		End If
		sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
		sLowVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(2, 2)
		TextData += sHightVal + " " + sLowVal + " "

		carrige = carrige + 1
		If (carrige > iSlotSi) Then
			Return False
		End If
		sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
		sLowVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(2, 2)
		TextData += sHightVal + " " + sLowVal + " "

		sOutput = TextData + "; Gear factor"
		sWriteFile.WriteLine(sOutput)
		TextData = "[4002] -C0D8..C0D9:  "
		carrige = carrige + 1
		If (carrige > iSlotSi) Then
			Return False
		End If
		sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
		sLowVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(2, 2)
		TextData += sHightVal + " " + sLowVal + " "
		sOutput = TextData + "; NodeID_Select"
		sWriteFile.WriteLine(sOutput)

		TextData = "[4003] -C0EE..C0EE:  "
		carrige = carrige + 1
		If (carrige > iSlotSi) Then
			Return False
		End If
		sHightVal = dic.Int2Hex(8, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige))
		TextData += sHightVal + " "
		sOutput = TextData + "; NodeID"
		sWriteFile.WriteLine(sOutput)

		TextData = "[4004] -C052..C052:  "
		carrige = carrige + 1
		If (carrige > iSlotSi) Then
			Return False
		End If
		sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
		TextData += sHightVal + " "
		sOutput = TextData + "; Autokomm gain"
		sWriteFile.WriteLine(sOutput)

		TextData = "[4005] -C0B2..C0B3:  "
		carrige = carrige + 1
		If (carrige > iSlotSi) Then
			Return False
		End If
		sHightVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(0, 2)
		sLowVal = dic.Int2Hex(16, map.getData(C_NBMap.E_MainIndex.PARAMETER, carrige)).Substring(2, 2)
		TextData += sHightVal + " " + sLowVal + " "

		sOutput = TextData + "; FieldAttPar"
		sWriteFile.WriteLine(sOutput)
		sWriteFile.WriteLine(" ")
		sWriteFile.WriteLine("[5000] *Scope")
		sWriteFile.WriteLine("")
		sWriteFile.WriteLine("[6000] *Erklaerungen")
		sWriteFile.WriteLine("")
		sWriteFile.WriteLine("[7000] *SPS-Programm")
		sWriteFile.WriteLine("")

		sWriteFile.WriteLine("[8000] *Bemerkungen")
		For s = 0 To CommentBuf.Length - 1
			If (CommentBuf(s) <> "") Then
				sWriteFile.WriteLine("[" & 8001 + s & "] " & CommentBuf(s))
			End If
		Next

		sWriteFile.WriteLine("")
		sWriteFile.WriteLine("[9000] *Kontrolldaten")
		sWriteFile.WriteLine("[9001] :00")
		sWriteFile.WriteLine("[9002] :00")
		sWriteFile.WriteLine("[9003] :00")
		sWriteFile.WriteLine("")
		sWriteFile.WriteLine("# Ende der Datei")
		sWriteFile.WriteLine("")
		sWriteFile.Flush()
		sWriteFile.Close()
		Return True
	End Function

	''' <summary>
	''' Writes an HTML summary by letting every page format itself from ND30MemMap; the comment box
	''' is not written, and no file is created when the memory map copy fails.
	''' </summary>
	Private Function SaveAsHTML(ByVal sFileName As String, ByVal iSlotSi As Integer) As Boolean
		Dim time As DateTime = New DateTime
		Dim sWriteFile As StreamWriter
		Dim i As Integer

		time = DateTime.Today

		' Fills ND30MemMap from the PARAMETER slots first; the pages read from that image, not
		' from the map directly.
		If Not ND30MemMap.CopyNBMapParamToMemoryMap Then
			Return False
		End If

		Try
            ' Uses the system default encoding, unlike the ASCII of the ND3 and DAT writers.
            sWriteFile = New StreamWriter(sFileName, False, System.Text.Encoding.Default, 512)
		Catch s As Exception
            DisplayMyMessage("OpenFileError", -1)
			map.logPrintf("DialogFileTransfer: Zugriff zum file verweigert!")
			Return False
		End Try


		sWriteFile.WriteLine("<html>")
		sWriteFile.WriteLine("<head>")
		sWriteFile.WriteLine("<Title>")
		sWriteFile.WriteLine("ND31/ND32 Parameter set")
		sWriteFile.WriteLine("</Title>")
		sWriteFile.WriteLine("</head>")
		sWriteFile.WriteLine("<body>")
		sWriteFile.WriteLine("<h1>ND31/ND32 Parameter Set</h1>")
		sWriteFile.WriteLine("<p>File name : " + sFName + "</p>")
		sWriteFile.WriteLine("<p>Saved     : " + time.ToLongDateString() + "</p>")
		sWriteFile.WriteLine("<p>Copyright : Evteza GmbH Musterstadt</p>")
		sWriteFile.WriteLine("<p></p>")

		For i = 1 To pages.Length - 1
			pages(i).FormatHTML(sWriteFile, ND30MemMap)
		Next

		sWriteFile.WriteLine("</body>")
		sWriteFile.WriteLine("</html>")

		sWriteFile.Flush()
		sWriteFile.Close()

		Return True

	End Function

	''' <summary>
	''' Builds the store read list: 128 ROM words 0x0100..0x01FF, 256 RAM words 0xFD80..0xFF7F, the
	''' word at FFB2 and byte at FFB6, seven words FFF2..FFFF and six extension objects, 399 slots
	''' in all. The save routines depend on this exact order.
	''' </summary>
	Private Function SetBlockData_RD() As Integer
		Dim aktObj As Integer

		' Raises the limit above the 399 slots about to be defined so none is rejected; it is
		' lowered to the real count at the end.
		map.setMaxIndex(C_NBMap.E_MainIndex.PARAMETER, 400)

		aktObj = 0
		Dim Addr As Integer = 256
		Do While (Addr <= 511)
			aktObj = aktObj + 1
			map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktObj, Addr, C_NBMap.E_ObjSize.ND_WORD)
			Addr = Addr + 2
		Loop
		Addr = &HFD80
		Do While Addr <= 65407
			aktObj = aktObj + 1
			map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktObj, Addr, C_NBMap.E_ObjSize.ND_WORD)
			Addr = Addr + 2
		Loop

		aktObj = aktObj + 1
		map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktObj, 65458, C_NBMap.E_ObjSize.ND_WORD)
		aktObj = aktObj + 1
		map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktObj, 65462, C_NBMap.E_ObjSize.ND_BYTE)

		' FFF2..FFFF Condition Monitoring
		Addr = 65522
		Do While (Addr <= 65535)
			aktObj = aktObj + 1
			map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktObj, Addr, C_NBMap.E_ObjSize.ND_WORD)
			Addr = Addr + 2
		Loop

		' zusätzliche werte von sosta + vom motor
		aktObj = aktObj + 1
		' Extension objects follow in the order the save routines write them; 0xC052 is a word
		' here, while LoadFileMethod sends it as a byte.
		map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktObj, 49230, C_NBMap.E_ObjSize.ND_WORD)
		aktObj = aktObj + 1
		map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktObj, 49232, C_NBMap.E_ObjSize.ND_WORD)
		aktObj = aktObj + 1
		map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktObj, 49368, C_NBMap.E_ObjSize.ND_WORD)
		aktObj = aktObj + 1
		map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktObj, 49390, C_NBMap.E_ObjSize.ND_BYTE)
		aktObj = aktObj + 1
		map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktObj, 49234, C_NBMap.E_ObjSize.ND_WORD)
		aktObj = aktObj + 1
		map.setObj(C_NBMap.E_MainIndex.PARAMETER, aktObj, 49330, C_NBMap.E_ObjSize.ND_WORD)

		' 399 becomes both the slot count and the busy marker that starts the tick-driven store.
		map.setMaxIndex(C_NBMap.E_MainIndex.PARAMETER, aktObj)

		Return (aktObj)

	End Function


	''' <summary>
	''' Drives both transfers, one step per tick, and does nothing while the maximum index is -1.
	''' Load resends all slots until the map reports valid; store sends 288-slot windows and moves
	''' on each time the current window is valid. Both give up once the elapsed time reaches its
	''' limit.
	''' </summary>
	Private Sub m_OwnTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles m_OwnTimer.Tick
		If (m_bLoadSave) Then
			If map.getMaxIndex(C_NBMap.E_MainIndex.PARAMETER) <> -1 Then
				' Elapsed time is not reset between windows, so the limit bounds the whole
				' transfer.
				m_iTickValue = m_iTickValue + m_OwnTimer.Interval
				If (m_iTickValue > MAX_LOAD_TIME) Then
					m_iTickValue = MAX_LOAD_TIME
				End If
				' Entered either on timeout or once the map reports valid; the inner test treats
				' any timeout as failure, even on the tick where the data became valid.
				If (m_iTickValue = MAX_LOAD_TIME Or map.isValid(C_NBMap.E_MainIndex.PARAMETER)) Then
					If ((Not map.isValid(C_NBMap.E_MainIndex.PARAMETER)) Or (m_iTickValue = MAX_LOAD_TIME)) Then
                        DisplayMyMessage("TransferErrorMessage", -1)
                        map.setMaxIndex(C_NBMap.E_MainIndex.PARAMETER, -1)
						m_OwnTimer.Stop()
						Return
					End If

					m_iSentAct = map.getMaxIndex(C_NBMap.E_MainIndex.PARAMETER)
					' m_iSentAct equals the maximum index here, so the bar reaches 0 + 100 * 86 \
					' 86 = 100.
					ProgressBar1.Value = ProgressBar1.Minimum + (ProgressBar1.Maximum - ProgressBar1.Minimum) * m_iSentAct \ map.getMaxIndex(C_NBMap.E_MainIndex.PARAMETER)
					m_OwnTimer.Stop()

					' A mismatch against the file's values fails the load even though the transfer
					' itself completed.
					If (CompareParamVal() = False) Then
						DisplayMyMessage("LoadErrorMessage", -1)
						map.logPrintf("DialogFileTransfer: Error in comparing file during load!")
						map.setMaxIndex(C_NBMap.E_MainIndex.PARAMETER, -1)
						Return
					End If

					DisplayMyMessage("LoadSuccessMessage", 1)
					map.setMaxIndex(C_NBMap.E_MainIndex.PARAMETER, -1)
					' After a verified load, GLOBAL entry 6 is set to 1 and sent.
					map.setData(C_NBMap.E_MainIndex.GLOBAL, 6, 1)
					map.send(C_NBMap.E_MainIndex.GLOBAL, -1, -1)
					map.setMaxIndex(C_NBMap.E_MainIndex.PARAMETER, -1)
					BClose.Text = MyMessageResource.GetString("CloseText")
					Return
				End If

                ' Not valid yet and not timed out: sends again with -1, -1 and waits for the next
                ' tick.
                map.send(C_NBMap.E_MainIndex.PARAMETER, -1, -1)

            End If
        Else
            If map.getMaxIndex(C_NBMap.E_MainIndex.PARAMETER) <> -1 Then
                m_iTickValue = m_iTickValue + m_OwnTimer.Interval
                If (m_iTickValue > MAX_STORE_TIME) Then
                    m_iTickValue = MAX_STORE_TIME
                End If
                If (m_iTickValue = MAX_STORE_TIME Or map.isValid(C_NBMap.E_MainIndex.PARAMETER)) Then
                    If ((Not map.isValid(C_NBMap.E_MainIndex.PARAMETER)) Or (m_iTickValue = MAX_STORE_TIME)) Then
                        DisplayMyMessage("TransferErrorMessage", -1)
                        map.setMaxIndex(C_NBMap.E_MainIndex.PARAMETER, -1)
                        m_OwnTimer.Stop()
                        Exit Sub
                    Else
                        ' Example with 399 slots: the first valid window gives 288 (bar 28800 \
                        ' 399 = 72), the next gives 576, capped to 399, which ends the store.
                        m_iSentAct = m_iSentAct + 288
                        If (m_iSentAct >= map.getMaxIndex(C_NBMap.E_MainIndex.PARAMETER)) Then
                            m_iSentAct = map.getMaxIndex(C_NBMap.E_MainIndex.PARAMETER)
                        End If
                        ProgressBar1.Value = ((ProgressBar1.Maximum - ProgressBar1.Minimum) * m_iSentAct) \ map.getMaxIndex(C_NBMap.E_MainIndex.PARAMETER)
                        If m_iSentAct = map.getMaxIndex(C_NBMap.E_MainIndex.PARAMETER) Then
                            m_OwnTimer.Stop()
                            ' The writer is chosen by the extension of the name in LPath, with
                            ' ".nd3" tested first; m_iSentAct passes the slot count the writer may
                            ' read.
                            If LPath.Text.ToLower.IndexOf(".nd3") > 0 Then
                                m_bToText = SaveToND3File(sFPath + LPath.Text, m_iSentAct)
                            ElseIf LPath.Text.ToLower.IndexOf(".dat") > 0 Then
                                m_bToText = SaveOldDatFile(sFPath + LPath.Text, LPath.Text, m_iSentAct)
                            ElseIf LPath.Text.ToLower.IndexOf(".html") > 0 Then
                                m_bToText = SaveAsHTML(sFPath + LPath.Text, m_iSentAct)
                            End If
                            If m_bToText Then
                                DisplayMyMessage("SaveSuccessMessage", 1)
                            Else
                                DisplayMyMessage("SaveErrorMessage", -1)
                            End If
                            map.setMaxIndex(C_NBMap.E_MainIndex.PARAMETER, -1)
                            BClose.Text = MyMessageResource.GetString("CloseText")
                            Return
                        Else
                            ' Moves the window to 289..576 and clips it to the maximum index,
                            ' 289..399 for 399 slots.
                            m_iStartSi = m_iStartSi + 288
                            m_iEndSi = m_iEndSi + 288
                            If m_iEndSi >= map.getMaxIndex(C_NBMap.E_MainIndex.PARAMETER) Then
                                m_iEndSi = map.getMaxIndex(C_NBMap.E_MainIndex.PARAMETER)
                            End If
                            map.send(C_NBMap.E_MainIndex.PARAMETER, m_iStartSi, m_iEndSi)
                        End If
                    End If
                Else
                    ' The current window is not valid yet, so the same range is sent again.
                    map.send(C_NBMap.E_MainIndex.PARAMETER, m_iStartSi, m_iEndSi)
                End If
            End If


        End If

    End Sub

    ''' <summary>
    ''' Selects the direction for the next MyShowDialog: True loads a file, False stores to one.
    ''' </summary>
    Public Sub SelectLoadSave(ByVal bLoadSave As Boolean)
        m_bLoadSave = bLoadSave
    End Sub

	Public Sub MyShowDialog()
        ' Scales the limits with Timer1: at 250 ms they stay 10000 and 60000 with a 1000 ms own
        ' tick; for any interval that is 40T over 4T, i.e. 10 ticks for load and 60 for store.
        MAX_LOAD_TIME = (10000 * Timer1.Interval) \ 250
        MAX_STORE_TIME = (60000 * Timer1.Interval) \ 250
		m_OwnTimer.Interval = 4 * Timer1.Interval

		ProgressBar1.Maximum = 100
		ProgressBar1.Step = 10
		ProgressBar1.Minimum = 0
		ProgressBar1.Value = ProgressBar1.Minimum
		LPath.Text = String.Empty
		KomentarText.Clear()

		' Load and store start alike with both action buttons off until a file is chosen; only the
		' comment box differs, read-only for load and editable for store.
		If (m_bLoadSave) Then
			BStore.Enabled = False
			BLoad.Enabled = False
			FileSelect.Enabled = True
			KomentarText.ReadOnly = True
		Else
			BLoad.Enabled = False
			BStore.Enabled = False
			FileSelect.Enabled = True
			KomentarText.ReadOnly = False
		End If

		BClose.Text = MyMessageResource.GetString("CloseText")


		AllInfoHide()

		Me.CenterToScreen()
		' Blocks until the dialog closes; the timer ticks and button handlers run during this
		' call.
		Me.ShowDialog()


    End Sub
    Private Sub AllInfoHide()
        L_MessageDisplay.Text = ""
    End Sub
    ''' <summary>
    ''' colour picks the text colour: 0 default, 1 blue, -1 red; other values keep the previous
    ''' colour. sString is a resource key, not the displayed text.
    ''' </summary>
    Private Sub DisplayMyMessage(ByVal sString As String, ByVal colour As Integer)

        Select Case colour
            Case 0
                L_MessageDisplay.ForeColor = Control.DefaultForeColor
            Case 1
                L_MessageDisplay.ForeColor = Color.Blue
            Case -1
                L_MessageDisplay.ForeColor = Color.Red
        End Select

        L_MessageDisplay.Text = MyMessageResource.GetString(sString)
    End Sub

	''' <summary>
	''' The form is never disposed. A running transfer is cancelled first; then the modal dialog
	''' closes, which ends ShowDialog and only hides it, so MyShowDialog can show the instance
	''' again. Shown without ShowDialog, it is hidden instead of closed.
	''' </summary>
	Private Sub DialogFileTransfer_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
		If map.getMaxIndex(C_NBMap.E_MainIndex.PARAMETER) > 0 Then
			BClose.PerformClick()
		End If
		e.Cancel = Not Me.Modal
		If e.Cancel Then Me.Hide()
	End Sub

	''' <summary>
	''' Load mode offers ND3 and DAT files and previews the chosen file's comments. Store mode
	''' offers ND3, DAT and HTML and enables BStore only for a usable name.
	''' </summary>
	Private Sub FileSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileSelect.Click
		AllInfoHide()

		If (m_bLoadSave) Then
			Dim OF_Dialog As New OpenFileDialog
			OF_Dialog.Filter = "ND30 Parameter (*.ND3; *.dat)|*.ND3;*.dat"

			If (OF_Dialog.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
				' sFPath and sFName, passed to dic.SplitPath, are what every later step combines
				' into the full path.
				dic.SplitPath(OF_Dialog.FileName, sFPath, sFName)
				LPath.Text = sFName
				ReadBemerkung(sFPath + LPath.Text)
				BLoad.Enabled = True
			End If
		Else
			Dim SaveFile_dialog As New SaveFileDialog
			SaveFile_dialog.Filter = "ND30 Parameter (*.ND3)|*.ND3|ND30 Old Parameter (*.dat)|*.dat|HTML format (*.html)|*.html"
			If (SaveFile_dialog.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
				dic.SplitPath(SaveFile_dialog.FileName, sFPath, sFName)
				LPath.Text = sFName
				' For ND3 targets the comments of an existing file are pulled into the editable
				' box so a re-save keeps them.
				If sFName.ToLower.IndexOf(".nd3") > 0 Then
					ReadBemerkung(sFPath + LPath.Text)
					BStore.Enabled = True
				ElseIf (sFName.ToLower.IndexOf(".dat") > 0) Then
					' DAT names must pass dic.IsItAgoodDosFileName; a rejected name is cleared and
					' storing stays disabled.
					If (dic.IsItAgoodDosFileName(LPath.Text) = False) Then
                        MessageBox.Show(MyMessageResource.GetString("BadDos"), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
						BStore.Enabled = False
                        LPath.Text = String.Empty
                    Else
                        ReadBemerkung(sFPath + LPath.Text)
                        BStore.Enabled = True
                    End If
                ElseIf (sFName.ToLower.IndexOf(".html") > 0) Then
                    ' The HTML output has no comment section, so the box is made read-only.
                    BStore.Enabled = True
                    KomentarText.ReadOnly = True
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Parses the file first and starts the timer only on success; the first map.send happens on
    ''' the first tick. On failure both buttons are re-enabled so another file can be tried.
    ''' </summary>
    Private Sub BLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BLoad.Click
        AllInfoHide()
        m_iTickValue = 0
        m_iSentAct = 0

        m_iStartSi = 1
        m_iEndSi = 288
        BLoad.Enabled = False
        FileSelect.Enabled = False

        If LoadFileMethod(sFPath + LPath.Text) Then
            m_OwnTimer.Start()
            BClose.Text = MyMessageResource.GetString("CancelText")
            DisplayMyMessage("WaitMessage", 0)
        Else
            FileSelect.Enabled = True
            BLoad.Enabled = True
        End If
    End Sub
    Private Sub BStore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BStore.Click
        AllInfoHide()
        m_iTickValue = 0
        m_iSentAct = 0
        m_iStartSi = 1
        m_iEndSi = 288
        BStore.Enabled = False
        FileSelect.Enabled = False
        ' Defines the 399-slot read list, which also sets the busy marker the tick checks before
        ' sending the first window 1..288.
        SetBlockData_RD()
        m_OwnTimer.Start()
        DisplayMyMessage("WaitMessage", 0)
        BClose.Text = MyMessageResource.GetString("CancelText")
    End Sub

    Private Sub BClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BClose.Click
        AllInfoHide()
        ' A maximum index above 0 means a load or store is still running. Clicking then cancels it
        ' instead of closing the dialog.
        If map.getMaxIndex(C_NBMap.E_MainIndex.PARAMETER) > 0 Then 'Cancel
            ' Stopping the timer and resetting the maximum index to -1 means any pending tick does
            ' nothing, and the next click on BClose closes the dialog.
            m_OwnTimer.Stop()
            map.setMaxIndex(C_NBMap.E_MainIndex.PARAMETER, -1)
            ProgressBar1.Value = ProgressBar1.Minimum
            If (m_bLoadSave) Then
                BLoad.Enabled = True
            Else
                BStore.Enabled = True
            End If
            FileSelect.Enabled = True
            L_MessageDisplay.Text = ""
            BClose.Text = MyMessageResource.GetString("CloseText")
        Else
            Me.Close()
        End If
    End Sub

End Class
