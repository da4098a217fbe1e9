' Runs a speed test page for a drive over five locally mapped objects. ParamActive registers the
' slots, then ParamUpdate polls them cyclically into the fields and refreshes the enable state,
' reverse box, speed slider, direction and jog speed text. User actions write back through Map: a
' signed 16-bit setpoint into slot 4, or bit &H80 of slots 3 and 5. Handlers rely on values
' captured by the last update (m_iSwVersion, m_iFeedback, m_iMaxSpeed) and skip work while
' PageActiveFlag is False. The jog speed is kept in the current user's registry, read at
' construction and written when a new value is confirmed.
Partial Public Class ParamTestSpeedCommandl
    Inherits C_ParamPage

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.new(d, m)

        ' Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie die Initialisierung nach dem InitializeComponent()-Aufruf hinzu
        Me.ImageIndex = 14
        ' Loads the jog speed before any update cycle, so ParamUpdate has a value to show on its
        ' first run.
        ParamInit()
    End Sub

    '-----------------------------------------------------------------------------
    '***** KONSTANTE DEKLARATIONEN ********************************************

    '***** PRIVATE VARIABLEN-DEKLARATIONEN ************************************
    Private m_iFrgSollwert As Integer
    ''' <summary>
    ''' Byte from slot 2. Bit &amp;H80 selects the liquid mode, which picks index 1 instead of 0 for
    ''' the speed factor, maximum speed and display conversion.
    ''' </summary>
    Private m_iFeedback As Integer
    ''' <summary>
    ''' Byte from slot 3. Bit &amp;H80 is the reverse flag, and the copy is kept so a reverse click
    ''' can rewrite the byte with its other bits unchanged.
    ''' </summary>
    Private m_iSwVersion As Integer
    ''' <summary>
    ''' Signed setpoint from the word in slot 4. Its sign gives the direction and its magnitude the
    ''' slider position.
    ''' </summary>
    Private m_iSollwert As Integer
    ''' <summary>
    ''' Refreshed on each valid update from Dic for the current mode.
    ''' </summary>
    Private m_iSpeedFactor As Double
    ''' <summary>
    ''' Upper bound for the speed slider, the clamped setpoint and any jog speed typed in.
    ''' </summary>
    Private m_iMaxSpeed As Integer
    ''' <summary>
    ''' True while the user edits the jog speed text, so ParamUpdate does not overwrite the input.
    ''' </summary>
    Private m_bTippenSpdModify As Boolean
    Private m_iTippenSpeed As Integer
    ''' <summary>
    ''' Slider value saved when a jog button is pressed and restored when it is released.
    ''' </summary>
    Private m_iBackupSollwert As Integer
    Private m_iNBControl As Integer
    '***** PUBLIC VARIABLEN-DEKLARATIONEN *************************************

    'Default-Function
    '##############################################################################
    ' FUNCTION: ParamActive
    ' AUFGABE:  Wird aufgerufen, wenn das Formular aktiviert wird (Über Menü)
    '
    ' PARAMETER:
    '
    ' RÜCKGABEWERT:
    '##############################################################################
    Public Overrides Sub ParamActive()
        'NB-Mapping vorbereiten
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 5)
        ' Five slots are registered, indexes 1 to 5, before the base activation call.
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 65214, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 65285, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 65341, C_NBMap.E_ObjSize.ND_BYTE)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, 65120, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, 65362, C_NBMap.E_ObjSize.ND_FLAG)

        MyBase.ParamActive()

        ' Clears any stale edit state, so the jog speed text is refreshed again after
        ' reactivation.
        m_bTippenSpdModify = False

    End Sub

    '##############################################################################
    ' FUNCTION: ParamUpdate
    ' AUFGABE:	Wird zyklisch aufgerufen um Anzeigeelemente zu aktualisieren
    '
    ' PARAMETER:
    '
    ' RÜCKGABEWERT: True  - für weitere Updateaufrufe
    '##############################################################################
    Public Overrides Function ParamUpdate() As Boolean
        Dim iOperationMode As Integer
        'Gültigkeit der Mapping-Objekte prüfen 
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then
            m_iFrgSollwert = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            m_iFeedback = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)
            m_iSwVersion = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)
            ' The raw word is converted to a signed value, so the later Math.Sign and Math.Abs
            ' calls give direction and magnitude.
            m_iSollwert = Dic.Unsign2Sign(16, Map.getData(C_NBMap.E_MainIndex.LOCAL, 4))
            m_iNBControl = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)
            Dim temp As Integer = Math.Abs(m_iSollwert)

            ' All three groups are enabled only while slot 1 reads exactly 65120. Otherwise the
            ' groups are disabled and no other control is refreshed.
            If m_iFrgSollwert <> 65120 Then

                GB_Reversing.Enabled = False
                GB_SpeedTest.Enabled = False
                GB_Tippen.Enabled = False

            Else

                GB_Reversing.Enabled = True
                GB_SpeedTest.Enabled = True
                GB_Tippen.Enabled = True

                ' A nonzero masked value counts as True here.
                If (m_iSwVersion And &H80) Then
                    CB_Reverse.Checked = True
                Else
                    CB_Reverse.Checked = False
                End If

                '----- Auslesen der flüssigkeitsgekühlten Feedback-bits ---------------------------------------
                If (m_iFeedback And &H80) Then
                    iOperationMode = &H1 ' Flüssigkeitsmodus
                    m_iSpeedFactor = C_ParamPage.Dic.DrehzahlFaktor(1)
                    m_iMaxSpeed = C_ParamPage.Dic.MaxDrehzahl(1)
                Else
                    iOperationMode = &H0 ' Nicht Flüssigkeitsmodus
                    m_iSpeedFactor = C_ParamPage.Dic.DrehzahlFaktor(0)
                    m_iMaxSpeed = C_ParamPage.Dic.MaxDrehzahl(0)
                End If

                ' The range follows the mode's maximum. For example, a maximum of 3000 gives ticks
                ' every 100, a small change of 1 and a large change of 30.
                SetTrackBarVal(TB_SpeedInput, 0, m_iMaxSpeed, m_iMaxSpeed \ 30, 1, m_iMaxSpeed \ 100)

                ' Clamps the device setpoint to the mode's maximum and writes it back. For
                ' example, a maximum of 3000 turns -3500 into -3000.
                If temp > m_iMaxSpeed Then
                    m_iSollwert = Math.Sign(m_iSollwert) * m_iMaxSpeed
                    Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, m_iSollwert)
                    temp = Math.Abs(m_iSollwert)
                End If

                'Wertänderung nur anzeigen, nicht in Ung
                TB_SpeedInput.Value = temp
                ' Shows the magnitude in display units with three decimals. Setting the slider
                ' value from code does not raise its Scroll event, so this refresh sends nothing
                ' back.
                L_Speed.Text = Dic.SpeedDisplay(temp, iOperationMode, 0, True).ToString("0.000")
                'Wertänderung nur anzeigen, nicht in Ung
                If m_bTippenSpdModify = False Then
                    ' Shows the stored jog speed unless the user is editing it.
                    TB_TippenSpeed.Text = Dic.SpeedDisplay(m_iTippenSpeed, iOperationMode, 0, True).ToString("0.000")
                End If

                ' A zero setpoint leaves the direction icon and radio buttons as they were.
                Select Case Math.Sign(m_iSollwert)
                    Case -1
                        LB_Direction.ImageIndex = 1
                        RB_DirN.Checked = True
                    Case 0
                    Case 1
                        LB_Direction.ImageIndex = 0
                        RB_DirP.Checked = True
                End Select

            End If
        Else

            'Keine Ändeungsrate im Anzeigefeld
            L_Speed.Text = "--"

        End If

        ' Always True, so the cyclic updates keep running even while the map is invalid.
        Return True

    End Function

    '##############################################################################
    ' FUNCTION: ParamInit
    ' AUFGABE:  initialisieren der Parameter
    '
    ' PARAMETER: keine
    '
    ' RÜCKGABEWERT:
    '##############################################################################
    Private Sub ParamInit()
        '--- Loading Tippen Speed from Registry -------------------------------
        Dim RegKey As Microsoft.Win32.RegistryKey

        Try
            ' CreateSubKey opens the key or creates it. A missing value falls back to 100, and so
            ' does any exception.
            RegKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg")
            m_iTippenSpeed = RegKey.GetValue("TippenSpd", 100)
            RegKey.Close()
        Catch e As Exception
            m_iTippenSpeed = 100
            Map.logPrintf("ParamTestBtDrehzahl: Fail to read Registry!")
        End Try

    End Sub

    '##############################################################################
    ' FUNCTION: SetTrackBarVal
    ' AUFGABE: Private Funktion zum Setzen der TrackBar-Attribute
    '
    ' PARAMETER: Zu setzende Eigenschaften der TrackBar
    '
    ' RÜCKGABEWERT: -
    '##############################################################################
    Private Sub SetTrackBarVal(ByRef TB_TrackBar As System.Windows.Forms.TrackBar, ByVal iMin As Integer, ByVal iMax As Integer, ByVal iTick As Integer, ByVal iSChange As Integer, ByVal iLChange As Integer)
        ' Minimum and maximum are set before the other properties. If the new maximum is below the
        ' current Value, the TrackBar moves Value down to it.
        TB_TrackBar.Minimum = iMin                                          ' Minimum
        TB_TrackBar.Maximum = iMax                                          ' Maximum
        TB_TrackBar.TickFrequency = iTick                                   ' Anzahl der Anzeigeschritte
        TB_TrackBar.SmallChange = iSChange                                  ' Schrittänderung beim Klicken
        TB_TrackBar.LargeChange = iLChange                                  ' Schrittänderung bei Track-Click
    End Sub

    '##############################################################################
    ' FUNCTION : CB_Reverse_Click
    ' AUFGABE  : Drehrichtungsreversierung
    '
    ' PARAMETER:
    ' RETURN   : keine
    '##############################################################################
    Private Sub CB_Reverse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Reverse.Click

        ' Ignores clicks while the page is inactive, including those raised during setup.
        If PageActiveFlag = False Then Exit Sub

        If CB_Reverse.Checked = True Then
            ' Only bit &H80 is changed. The other bits come from the last polled value of slot 3.
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, m_iSwVersion Or &H80)
        Else
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, m_iSwVersion And Not &H80)
        End If

    End Sub

    '##############################################################################
    ' FUNCTION: TB_SpeedInput_Scroll(Value = Input Value)
    ' AUFGABE:  Testmode - speed input
    '
    ' PARAMETER:
    ' RETURN   : keine
    '##############################################################################
    Private Sub TB_SpeedInput_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_SpeedInput.Scroll

        Dim iSollwert As Integer

        If PageActiveFlag = False Then Exit Sub

        'Die Frage ist ob man dann nur den Wert sendet der abgesendet werden kann, was dem Anwender den Umweg erspart,
        'sich erst den Minwert ( und den kann man innerhalb der Maske nicht sehen, darstellen.. ) anzuzeigen,
        'oder ob man den Wert auf den Momentan eingestellten Wert abändern soll.

        If LB_Direction.ImageIndex = 1 Then
            ' The negated magnitude is converted to its unsigned 16-bit form for the word slot.
            iSollwert = Dic.Sign2Unsign(16, -TB_SpeedInput.Value)
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, iSollwert)
        Else
            iSollwert = Dic.Sign2Unsign(16, TB_SpeedInput.Value)
            Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, iSollwert)
        End If

    End Sub

    '##############################################################################
    ' FUNCTION: BN_TippenAll_MouseDown
    ' AUFGABE:  Tippen on MouseDown
    '
    ' PARAMETER:
    ' RETURN   : keine
    '##############################################################################
    Private Sub BN_TippenAll_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BN_TippenP.MouseDown, BN_TippenN.MouseDown

        If PageActiveFlag = False Then Exit Sub

        Dim iSollwert As Integer

        ' Saves the slider value so MouseUp can restore the previous setpoint.
        m_iBackupSollwert = TB_SpeedInput.Value

        ' The button is chosen by its control name. With a jog speed of 100, BN_TippenP sends +100
        ' and BN_TippenN sends -100, whatever the current direction.
        If CType(sender, Button).Name = "BN_TippenP" Then
            iSollwert = Dic.Sign2Unsign(16, m_iTippenSpeed)
        ElseIf CType(sender, Button).Name = "BN_TippenN" Then
            iSollwert = Dic.Sign2Unsign(16, -m_iTippenSpeed)
        End If

        Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, iSollwert)
        ' Clears bit &H80 of slot 5 while the button is held. MouseUp sets it again.
        Map.ClrBitData(C_NBMap.E_MainIndex.LOCAL, 5, &H80)
    End Sub

    '##############################################################################
    ' FUNCTION: BN_TippenAll_MouseUp
    ' AUFGABE:  Tippen MouseUp
    '
    ' PARAMETER:
    ' RETURN   : keine
    '##############################################################################
    Private Sub BN_TippenAll_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BN_TippenP.MouseUp, BN_TippenN.MouseUp

        If PageActiveFlag = False Then Exit Sub

        Dim iSollwert As Integer

        ' Restores the slider, then resends the saved magnitude with the direction shown by the
        ' icon.
        TB_SpeedInput.Value = m_iBackupSollwert

        If LB_Direction.ImageIndex = 1 Then
            iSollwert = Dic.Sign2Unsign(16, -m_iBackupSollwert)
        Else
            iSollwert = Dic.Sign2Unsign(16, m_iBackupSollwert)
        End If

        Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, iSollwert)
        Map.SetBitData(C_NBMap.E_MainIndex.LOCAL, 5, &H80)

    End Sub

    '##############################################################################
    ' FUNCTION: TB_TippenSpeed_Enter
    ' AUFGABE:  Eingabe Ändeungsrate speichern
    '
    ' PARAMETER:
    ' RETURN   : keine
    '##############################################################################
    Private Sub TB_TippenSpeed_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_TippenSpeed.Enter
        If PageActiveFlag = False Then Exit Sub
        ' Stops ParamUpdate from replacing the text while it has focus.
        m_bTippenSpdModify = True
    End Sub

    Private Sub TB_TippenSpeed_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_TippenSpeed.Leave
        If PageActiveFlag = False Then Exit Sub
        ' Lets ParamUpdate show the stored jog speed again once focus leaves the box.
        m_bTippenSpdModify = False
    End Sub

    Private Sub ParamTestBtDrehzahl_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        If PageActiveFlag = False Then Exit Sub
        ' Leaving the page also ends editing, so the flag cannot stay set across pages.
        m_bTippenSpdModify = False
    End Sub

    '##############################################################################
    ' FUNCTION: TB_TippenSpeed_KeyDown
    ' AUFGABE:  Puffern der Eingabe des Parameters 
    '
    ' PARAMETER:
    ' RETURN   : keine
    '##############################################################################
    Private Sub TB_TippenSpeed_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_TippenSpeed.KeyDown
        ' Enter or Escape ends editing, and only Enter tries to store the value. Any other key
        ' marks the text as being edited.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Escape Then
            If e.KeyCode = Keys.Enter Then
                Try
                    Dim iOperationMode As Integer
                    Dim iTmpSpeed As Integer
                    '----- Auslesen der flüssigkeitsgekühlten Feedback-bits ---------------------------------------
                    If (m_iFeedback And &H80) Then
                        iOperationMode = &H1 ' Flüssigkeitsmodus
                    Else
                        iOperationMode = &H0 ' Nicht Flüssigkeitsmodus
                    End If
                    ' Converts the typed display value back to device units for the current mode.
                    ' Text that cannot be read as a Double throws, and the empty Catch leaves the
                    ' jog speed unchanged.
                    iTmpSpeed = Dic.SpeedDisplayInHex(CType(CType(sender, TextBox).Text, Double), iOperationMode, 0, True)
                    ' Values above the mode's maximum are dropped without notice. Because editing
                    ' ends anyway, the next update puts the old value back in the box.
                    If iTmpSpeed <= m_iMaxSpeed Then
                        m_iTippenSpeed = iTmpSpeed
                        WriteRegistry()
                    End If
                Catch ex As Exception
                End Try
            End If
            m_bTippenSpdModify = False
        Else
            m_bTippenSpdModify = True
        End If
    End Sub

    '##############################################################################
    ' FUNCTION: RB_DirAll_Click
    ' AUFGABE:  Richtungsänderung
    '
    ' PARAMETER:
    ' RETURN   : keine
    '##############################################################################
    Private Sub RB_DirAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_DirP.Click, RB_DirN.Click

        If PageActiveFlag = False Then Exit Sub

        Dim iSollwert As Integer

        ' Sends the slider magnitude with the chosen sign and sets the icon, which Scroll and
        ' MouseUp read as the direction.
        If RB_DirP.Checked = True Then
            iSollwert = Dic.Sign2Unsign(16, TB_SpeedInput.Value)
            LB_Direction.ImageIndex = 0
        Else
            iSollwert = Dic.Sign2Unsign(16, -TB_SpeedInput.Value)
            LB_Direction.ImageIndex = 1
        End If

        Map.setData(C_NBMap.E_MainIndex.LOCAL, 4, iSollwert)

    End Sub

    '##############################################################################
    ' FUNCTION: WriteRegistry
    ' AUFGABE:  Schreiben eines Speichereintrages
    '
    ' PARAMETER: keine
    ' RETURN   : True=OK / FALSE=Fehlerhaft
    '##############################################################################
    Private Function WriteRegistry() As Boolean

        Dim RegKey As Microsoft.Win32.RegistryKey
        Dim RegValue As Boolean = True

        ' Returns True once the value is written to the same key ParamInit reads. On any exception
        ' it logs and returns False.
        Try
            RegKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg")
            RegKey.SetValue("TippenSpd", m_iTippenSpeed)
            RegKey.Close()
            WriteRegistry = True
        Catch e As Exception
            Map.logPrintf("ParamTestBtDrehzahl: Fail to write Registry!")
            WriteRegistry = False
        End Try

    End Function

End Class
