' Shows and edits the current-controller gains (Kp and Ki) and the EMK value, and exports them as
' an HTML table. ParamActive binds eight local map slots to device objects and then calls the base
' class, which sends the message. ParamUpdate reads slots 1–4 back whenever the map is valid and
' fills the track bars and labels, marking doubtful values in red. The scroll handlers write user
' changes into the same slots while the page is active. FormatHTML builds its report from a
' memory-map snapshot, looking up the same object numbers.
Option Explicit On 

Public Class ParamControlCurrent
    Inherits C_ParamPage

    '-----------------------------------------------------
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        '
        ' Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    '-----------------------------------------------------
    Public Overrides Sub ParamActive()

        ' Message NBMap
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 8)

        ' Slots 1 and 2 hold Kp and Ki, and slot 3 holds the raw EMK value. Slot 4 supplies the
        ' bits that select the EMK factor. The scroll handlers write slots 5 to 8.
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, _
                   65272, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, _
                  65273, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, _
                  65283, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, _
                  65163, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, _
                  61451, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, _
                  61440, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, _
                  61441, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 8, _
                  61451, C_NBMap.E_ObjSize.ND_BYTE)
        'Send Message
        MyBase.ParamActive()

    End Sub

    '-----------------------------------------------------
    Public Overrides Function ParamUpdate() As Boolean

        Dim di, dp, df1, dz, iEMKVal As Integer
        Dim df As Double
        Dim ddi, ddp As Double, dEMK As Double
        '
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) = True Then

            '--------------------------------------
            ' Current controller values
            '--------------------------------------
            dp = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            Track_iKp.Value = dp
            ' A zero Kp is flagged red, because the controller would then have no proportional
            ' action.
            If dp = 0 Then
                Track_iKp.BackColor = Color.Red
            Else
                Track_iKp.BackColor = Control.DefaultBackColor
            End If
            '
            di = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            Track_iKi.Value = di
            '
            df = dp / di
            If df < 2.0 Then
                Track_iKi.BackColor = Color.Red
            Else
                Track_iKi.BackColor = Control.DefaultBackColor
            End If
            '
            ddp = dp * 0.390625
            ddi = di * 0.390625
            LB_iKp.Text = ddp.ToString("0.0") & " %"
            LB_iKi.Text = ddi.ToString("0.0") & " %"

            '--------------------------------------
            ' Core Current values
            '--------------------------------------
            dz = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)
            '
            ' Caveat! ACHTUNG!
            iEMKVal = Dic.My_SHLR(dz, 4)
            '
            df1 = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            '
            If df1 < 128 Then
                Track_EMK.Value = df1
                Track_EMK.BackColor = Control.DefaultBackColor
            Else
                Track_EMK.Value = Track_EMK.Maximum
                Track_EMK.BackColor = Color.Red
            End If

            '
            dEMK = df1 * Dic.EMKFaktor(iEMKVal)
            LB_EMK.Text = dEMK.ToString("0.0") & "  V/1000 Upm"

        Else
            '
            ' unknown output
            '
            LB_iKp.Text = "--"
            LB_iKi.Text = "--"
            LB_EMK.Text = "--"


        End If

        ' The result is True on both paths, whether or not the map was valid.
        Return True

    End Function

    '-----------------------------------------------------
    Private Sub Track_iKp_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Track_iKp.Scroll

        ' Map writes happen only while the page is active.
        If PageActiveFlag = True Then

            ' Slot 1 takes the new gain, then slots 5, 6 and 8 receive 165, the gain and 162 in
            ' that order, which is the flash write sequence marked below. The Ki handler follows
            ' the same pattern but uses slot 7 for the value.
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, Track_iKp.Value)
            '
            With Map
                ' write in flash:
                .setData(C_NBMap.E_MainIndex.LOCAL, 5, 165)
                .setData(C_NBMap.E_MainIndex.LOCAL, 6, Track_iKp.Value)
                .setData(C_NBMap.E_MainIndex.LOCAL, 8, 162)
            End With
        End If

    End Sub

    '-----------------------------------------------------
    Private Sub Track_iKi_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Track_iKi.Scroll

        If PageActiveFlag = True Then

            Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, Track_iKi.Value)
            '
            With Map
                .setData(C_NBMap.E_MainIndex.LOCAL, 5, 165)
                .setData(C_NBMap.E_MainIndex.LOCAL, 7, Track_iKi.Value)
                .setData(C_NBMap.E_MainIndex.LOCAL, 8, 162)
            End With
        End If

    End Sub

    '-----------------------------------------------------
    Private Sub Track_EMK_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Track_EMK.Scroll

        If PageActiveFlag = True Then

            ' EMK changes touch slot 3 only and do not write slots 5 to 8.
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, Track_EMK.Value)

        End If

    End Sub

    '-----------------------------------------------------
    Public Overrides Function FormatHTML(ByRef rFile As IO.StreamWriter, ByRef MemMap As C_ND30MemoryMap) As Boolean

        Dim newRef, newIabs, newEMK As Double
        Dim newI, newP As Integer
        Dim sVal As String
        Dim iVal As Integer
        '
        Dim tKP As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(65272, C_NBMap.E_ObjSize.ND_BYTE)
        Dim tKI As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(65273, C_NBMap.E_ObjSize.ND_BYTE)
        Dim tFaktor As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(65283, C_NBMap.E_ObjSize.ND_BYTE)
        ' The slot 4 object is used only to pick the EMK factor and gets no table row.
        Dim tShunt As C_ND30MemoryMap.T_MemoryMap = MemMap.getMapContent(65163, C_NBMap.E_ObjSize.ND_BYTE)

        ' start table
        rFile.WriteLine("<h3>" & getTitle() & "</h3>")
        rFile.WriteLine("<table border=1 cellpadding=5>")
        ' table header
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<th>Register<th>Address<th>Value")

        ' table row
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & tKP.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, tKP.iAddr))
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(8, tKP.iContent))

        ' table row
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & tKI.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, tKI.iAddr))
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(8, tKI.iContent))

        ' table row
        rFile.WriteLine("<tr>")
        rFile.WriteLine("<td>" & tFaktor.sName)
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(16, tFaktor.iAddr))
        rFile.WriteLine("<td>0x" & Dic.Int2Hex(8, tFaktor.iContent))

        ' table data
        rFile.WriteLine("<tr><td colspan=3>")

        ' calculate
        newP = tKP.iContent
        newI = tKI.iContent
        ' This uses the same 100/256 scaling as ParamUpdate, so the report and the page show equal
        ' percentages for equal bytes.
        newRef = newP * 0.390625
        newIabs = newI * 0.390625
        sVal = newRef.ToString("0.0") & " %"
        rFile.WriteLine("<p>" & Label_iKp.Text & " : " & sVal & " </p>")
        sVal = newIabs.ToString("0.0") & " %"
        rFile.WriteLine("<p>" & Label_iKi.Text & " : " & sVal & " </p>")

        ' Calculate Faktor
        iVal = Dic.My_SHLR(tShunt.iContent, 4)
        ' EMK
        newP = tFaktor.iContent
        ' Raw values of 128 or more print "???", matching the red out-of-range state on the page.
        If newP < 128 Then
            newEMK = newP * Dic.EMKFaktor(iVal)
            sVal = newEMK.ToString("0.0") & "  V/1000 Upm"
            rFile.WriteLine("<p>" & Label_EMK.Text & " : " & sVal & " </p>")
        Else
            rFile.WriteLine("<p>" & Label_EMK.Text & " : ??? </p>")
        End If
        ' next line
        rFile.WriteLine("<p></p>")

        ' end table
        rFile.WriteLine("</table>")


        ' The result is always True; writer exceptions are not caught here.
        Return True
    End Function

End Class
