' Reads a 64-entry error history from the device's XRAM, orders it newest first and shows it in a
' list view, with an optional HTML export. RefreshList maps 129 LOCAL_DATA slots (two XWORDs per
' entry plus one version byte at &H110), sends the request and sets WaitForAnswer. ParamUpdate,
' called cyclically, waits for the map to report the data valid or for a 5 s timeout. It then
' copies the slots into FehlerPuffer, and ArrangeData and DisplayHistory turn them into rows.
' Entry 64 holds no error; one byte of its hour word gives the current write position.
Imports System.IO

Public Class ParamMonitorErrorHistory
    Inherits C_ParamPage

    Private MainTimer As Timer

    ''' <summary>
    ''' Arrays declared with 64 give indices 0 to 64; only 1 to 64 are filled and used, so index 0
    ''' stays Nothing.
    ''' </summary>
    Private FehlerPuffer(64) As T_ERR_ENTRY ' Fehlerpuffer werden hochgeladen
    ''' <summary>
    ''' ArrangeIndex(row) holds the FehlerPuffer index shown in that list row.
    ''' </summary>
    Private ArrangeIndex(64) As Integer ' Index zum sortieren nach der neueste Eintrag zust.
    Private TimeUp As Boolean = False
    Private H8Ver1 As Integer = 0

    'Daten Download -------------------------------------------------
    Private WaitForAnswer As Boolean 'Merker: Auf Antrwort der H8 warten!
    ''' <summary>
    ''' Milliseconds waited so far, summed from MainTimer.Interval on each ParamUpdate call.
    ''' </summary>
    Private TimeCnt As Integer ' Timer fehler
    '---------------------------------------------------------------

    Private DatenTransfer As Integer = 128

    ' Fehlerpuffer im XRAM: 64 Eintraege zu je zwei XWORDs (Stunde, Fehlercode)
    Private Const FEHLERPUFFER_BASIS As Integer = &H1F80

    Private Sub ParamInit()
        For i As Integer = 1 To 64
            ' Entry 1 sits at &H1F80 and entry 64 at &H1FFE; RefreshList reads the hour at Adresse
            ' and the error code at Adresse + 1.
            FehlerPuffer(i) = New T_ERR_ENTRY(FEHLERPUFFER_BASIS + 2 * (i - 1))
        Next
    End Sub

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap, ByRef t As Timer) 'ND30Param
        MyBase.New(d, m)

        ' Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        'MainTimer wird übergeben, wird von AMC48SerCom benötigt für Time out
        MainTimer = t

        ' Must run before any RefreshList, which reads each entry's Adresse.
        ParamInit()
        ImageIndex = 4
    End Sub

    ' n+1 wird aufgerufen wenn Karteikartenwechsel auf diesem Parameter erfolgt
    Public Overrides Sub ParamActive()
        MyBase.ParamActive()
        RefreshList()
    End Sub

    ' n-1 wird zyklisch aufgerufen wenn Parameter aktiv
    Public Overrides Function ParamUpdate() As Boolean
        Dim i As Integer

        ' Slot 2i-1 carries entry i's hour and slot 2i its error code, matching the mapping set up
        ' in RefreshList.
        If WaitForAnswer AndAlso Map.isValid(C_NBMap.E_MainIndex.LOCAL_DATA) Then
            WaitForAnswer = False
            For i = 1 To 64
                FehlerPuffer(i).Stunde = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 2 * i - 1)
                FehlerPuffer(i).Fehler = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 2 * i)
            Next i
            'H8 Version 2.8 und grösser
            H8Ver1 = Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, 129)

            ' The version byte read from slot 129 decides whether the total error count is shown
            ' and exported.
            If H8Ver1 >= 51 Then
                L_Fehleranzahl.Enabled = True
                LB_ErrorCnt.Enabled = True
            Else
                L_Fehleranzahl.Enabled = False
                LB_ErrorCnt.Enabled = False
            End If
            'H8 Version 2.8 und grösser ------------
            If ArrangeData() Then
                DisplayHistory()
            End If

            BN_Aktualisieren.Enabled = True
            ' Resets the LOCAL_DATA size that RefreshList set to 129, and the refresh button
            ' becomes usable again.
            Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
        End If

        ' Timeoutbehandlung
        If WaitForAnswer Then
            ' With a 100 ms interval, TimeCnt reaches 5100 on the 51st call without an answer,
            ' which passes the 5000 limit.
            TimeCnt = TimeCnt + MainTimer.Interval
            If TimeCnt > 5000 Then '5 sec Time out 
                WaitForAnswer = False
                TimeCnt = 0
                BN_Aktualisieren.Enabled = True

                Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
            End If
        End If
        Return True
    End Function

    Private Function ArrangeData() As Boolean
        Dim i As Integer
        Dim ind As Integer
        Dim Hstr01 As String


        Hstr01 = Dic.Int2Hex(16, FehlerPuffer(64).Stunde)
        ind = CInt("&h" & Hstr01.Substring(0, 2)) 'erste Byte (letzte)

        ' The byte must be a multiple of 4, otherwise the data is rejected and the list keeps its
        ' old rows.
        ind = Dic.ByteNofInteger(FehlerPuffer(64).Stunde, 1)
        If ind Mod 4 <> 0 Then Return False
        ' A byte of 40 gives ind 10. For the count, the low byte of the same word times 63 plus
        ' ind is used, so a low byte of 2 gives 136.
        ind = ind \ 4 'Index syncronitieren

        '-------------------H8 Version 2.8 wird falsch gespeichert ---------------
        If H8Ver1 >= 51 Then
            ' Fehleranzahl speichern
            LB_ErrorCnt.Text = ((FehlerPuffer(64).Stunde And 255) * 63 + ind).ToString
        Else
            LB_ErrorCnt.Text = String.Empty
        End If


        ' Walks backwards from ind with wrap-around. With ind 10, rows 1 to 10 get entries 10 down
        ' to 1, and row 11 gets entry 63. The wrap sets 62 so that the +1 below yields 63. Each
        ' entry's text comes from its error code.
        For i = 1 To 63
            ind = ind - 1
            If ind < 0 Then ind = 63 - 1
            ArrangeIndex(i) = ind + 1
            ' Fehlerkommentar
            FehlerPuffer(i).Comment = Dic.FehlerCodeSolve(FehlerPuffer(i).Fehler)
        Next i
        ' Entry 64 is kept out of the order; DisplayHistory only shows rows 1 to 63.
        ArrangeIndex(64) = 64
        FehlerPuffer(64).Comment = "Not Used"

        Return True
    End Function

    Private Sub DisplayHistory()
        Dim ElapseTime As String
        Dim head As Integer
        Dim LVI As ListViewItem

        LV_History.Items.Clear()

        For head = 1 To 63
            With FehlerPuffer(ArrangeIndex(head))
                ElapseTime = Dic.Int2Hex(16, .Fehler)
                ' The code column keeps the low 12 bits and sets the top bits to E, so &H1234
                ' shows as &HE234.
                LVI = New ListViewItem(New String() {head.ToString, .Stunde.ToString, Dic.Int2Hex(16, .Fehler And &HFFF Or &HE000), .Comment})

                LV_History.Items.Add(LVI)
            End With
        Next head


    End Sub

    Private Sub RefreshList()
        Dim LokalIndex As Integer

        ' 64 entries of two slots plus the version byte give 129 slots.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, 129)

        For LokalIndex = 1 To 64
            Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 2 * LokalIndex - 1, FehlerPuffer(LokalIndex).Adresse, C_NBMap.E_ObjSize.ND_XWORD)
            Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 2 * LokalIndex, FehlerPuffer(LokalIndex).Adresse + 1, C_NBMap.E_ObjSize.ND_XWORD)
        Next LokalIndex

        'H8 Version 2.8 und grösser
        Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, 129, &H110, C_NBMap.E_ObjSize.ND_BYTE)

        ' Stays disabled until ParamUpdate gets the answer or times out.
        BN_Aktualisieren.Enabled = False

        WaitForAnswer = True 'Warten auf antort!
        TimeCnt = 0
        ' Sent after WaitForAnswer and TimeCnt are set, so the timeout counts from this request.
        Map.send(C_NBMap.E_MainIndex.LOCAL_DATA, -1, -1)

    End Sub


    'Die Daten der ListView kann ind einem HTML file gespeichert werden

    '22.09.04 copied from "ParamFehlersuche.vb"
    Private Function ExportAsHTML(ByVal sFileName As String) As Boolean
        ' Writes whatever the list view currently shows. The file is overwritten as ASCII. It
        ' returns False, with a log line, if opening or writing fails.
        Dim print As StreamWriter = Nothing
        Dim start_time As Date = Date.MinValue

        ' Only the date part of this moment is written to the file.
        start_time = start_time.Now
        Try
            print = New StreamWriter(sFileName, False, System.Text.Encoding.ASCII, 512)
        Catch ex As Exception
            ' Fehler beim Öffnen. Rückgabe False!
            If Not print Is Nothing Then
                print.Flush()
                print.Close()
            End If
            Map.logPrintf("ParamFehlerhistorie: Zugriff zum  HTML file verweigert!")
            Return False
        End Try
        'wenn kein Fehler beim öffnen des Textfile Datei HTML Formatieren"
        Try
            ' HTML Header
            print.WriteLine("<html>")
            print.WriteLine("<head>")
            print.WriteLine("<Title>")
            print.WriteLine(getTitle())
            print.WriteLine("</Title>")
            print.WriteLine("</head>")
            print.WriteLine("<body>")
            print.WriteLine("<h1>" & getTitle() & "</h1>")
            print.WriteLine("<p>Saved     : " & start_time.ToLongDateString & "</p>")
            print.WriteLine("<p></p>")
            ' Daten 
            print.WriteLine("<table border=1 cellpadding=5>")
            print.WriteLine("<tr>")
            Dim hstr As String = String.Empty
            For i As Integer = 0 To LV_History.Columns.Count - 1
                hstr &= "<th>" & LV_History.Columns(i).Text
            Next
            print.WriteLine(hstr)
            For i As Integer = 0 To LV_History.Items.Count - 1
                print.WriteLine("<tr>")
                hstr = String.Empty
                For j As Integer = 0 To LV_History.Items(i).SubItems.Count - 1
                    hstr &= "<td>" & LV_History.Items(i).SubItems(j).Text
                Next
                print.WriteLine(hstr)
            Next
            print.WriteLine("</table>")
            print.WriteLine("<p></p>")
            'Fehleranzahl gesamt
            If L_Fehleranzahl.Enabled And LB_ErrorCnt.Enabled = True Then
                ' Only present when both controls were enabled by a version byte of 51 or more on
                ' the last read.
                print.WriteLine("<p>Total Error :    " & LB_ErrorCnt.Text & "</p>")
            End If
            ' Files abschließen
            print.WriteLine("</body>")
            print.WriteLine("</html>")
            print.Flush()
            print.Close()
        Catch ex As Exception
            ' Fehler beim Schreiben. Datei schließen, Rückgabe False!
            Map.logPrintf("ParamFehlerhistorie: Fehler beim Schreiben des HTML file!")
            Try
                ' Closing is wrapped so that a second failure still lets the function return
                ' False.
                print.Close()
            Catch
            End Try
            Return False
        End Try
        Return True
    End Function


    '///////////////////////////////////////////////////////////////////////////////////////
    '               Ereignisbehandlung (Buttons ...)
    '///////////////////////////////////////////////////////////////////////////////////////

    Private Sub BN_Aktualisieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Aktualisieren.Click
        ' Ignores clicks while the page is not the active tab.
        If PageActiveFlag Then
            RefreshList()
        End If
    End Sub

    '22.09.04 copied and modified from "ParamFehlersuche.vb"
    Private Sub BN_ExpHTML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_ExpHTML.Click
        ' Abfrage auf Seiten aktiv!
        If PageActiveFlag Then
            ' File Browser
            Dim file_dlg As New SaveFileDialog()
            ' Only a confirmed file name leads to an export; a failed export shows an error box
            ' and nothing more.
            file_dlg.Filter = "HTML format (*.html)|*.html"
            ' File Name abfragen
            If file_dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' exportieren
                If Not ExportAsHTML(file_dlg.FileName) Then
                    ' Fehler bein Speichern.
                    MessageBox.Show("Error on saving! Please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        End If
    End Sub

End Class
